<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_DefineChiller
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
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_DefineChiller))
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.cmd_DefineChiller = New System.Windows.Forms.Button()
        Me.lst_Chillers = New System.Windows.Forms.ListBox()
        Me.cmd_DeleteChiller = New System.Windows.Forms.Button()
        Me.cmd_Input = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbo_CompressorType = New System.Windows.Forms.ComboBox()
        Me.txt_kWPerTon100 = New System.Windows.Forms.TextBox()
        Me.txt_kWPerTon75 = New System.Windows.Forms.TextBox()
        Me.txt_kWPerTon50 = New System.Windows.Forms.TextBox()
        Me.txt_kWPerTon25 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_Equation = New System.Windows.Forms.TextBox()
        Me.cmd_Save = New System.Windows.Forms.Button()
        Me.txt_ChillerName = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_CustomCapacity = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PowerChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PowerChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmd_DefineChiller
        '
        Me.cmd_DefineChiller.Location = New System.Drawing.Point(6, 137)
        Me.cmd_DefineChiller.Name = "cmd_DefineChiller"
        Me.cmd_DefineChiller.Size = New System.Drawing.Size(139, 27)
        Me.cmd_DefineChiller.TabIndex = 0
        Me.cmd_DefineChiller.Text = "Graph Chiller Performance"
        Me.cmd_DefineChiller.UseVisualStyleBackColor = True
        '
        'lst_Chillers
        '
        Me.lst_Chillers.FormattingEnabled = True
        Me.lst_Chillers.Location = New System.Drawing.Point(525, 38)
        Me.lst_Chillers.Name = "lst_Chillers"
        Me.lst_Chillers.Size = New System.Drawing.Size(134, 121)
        Me.lst_Chillers.TabIndex = 1
        '
        'cmd_DeleteChiller
        '
        Me.cmd_DeleteChiller.Location = New System.Drawing.Point(525, 165)
        Me.cmd_DeleteChiller.Name = "cmd_DeleteChiller"
        Me.cmd_DeleteChiller.Size = New System.Drawing.Size(134, 26)
        Me.cmd_DeleteChiller.TabIndex = 2
        Me.cmd_DeleteChiller.Text = "Delete Selected Chiller"
        Me.cmd_DeleteChiller.UseVisualStyleBackColor = True
        '
        'cmd_Input
        '
        Me.cmd_Input.Location = New System.Drawing.Point(299, 21)
        Me.cmd_Input.Name = "cmd_Input"
        Me.cmd_Input.Size = New System.Drawing.Size(77, 46)
        Me.cmd_Input.TabIndex = 3
        Me.cmd_Input.Text = "Go to Input Screen"
        Me.cmd_Input.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(388, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "100%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(259, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "75%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(129, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "50%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "25%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Compressor Type :"
        '
        'cbo_CompressorType
        '
        Me.cbo_CompressorType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_CompressorType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_CompressorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CompressorType.FormattingEnabled = True
        Me.cbo_CompressorType.Items.AddRange(New Object() {"Centrifugal", "Reciprocating", "Helical Rotary"})
        Me.cbo_CompressorType.Location = New System.Drawing.Point(98, 35)
        Me.cbo_CompressorType.Name = "cbo_CompressorType"
        Me.cbo_CompressorType.Size = New System.Drawing.Size(89, 21)
        Me.cbo_CompressorType.TabIndex = 16
        '
        'txt_kWPerTon100
        '
        Me.txt_kWPerTon100.Location = New System.Drawing.Point(420, 16)
        Me.txt_kWPerTon100.Name = "txt_kWPerTon100"
        Me.txt_kWPerTon100.Size = New System.Drawing.Size(86, 20)
        Me.txt_kWPerTon100.TabIndex = 4
        Me.txt_kWPerTon100.Text = "1.17"
        Me.txt_kWPerTon100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_kWPerTon75
        '
        Me.txt_kWPerTon75.Location = New System.Drawing.Point(284, 16)
        Me.txt_kWPerTon75.Name = "txt_kWPerTon75"
        Me.txt_kWPerTon75.Size = New System.Drawing.Size(86, 20)
        Me.txt_kWPerTon75.TabIndex = 9
        Me.txt_kWPerTon75.Text = "1"
        Me.txt_kWPerTon75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_kWPerTon50
        '
        Me.txt_kWPerTon50.Location = New System.Drawing.Point(154, 16)
        Me.txt_kWPerTon50.Name = "txt_kWPerTon50"
        Me.txt_kWPerTon50.Size = New System.Drawing.Size(86, 20)
        Me.txt_kWPerTon50.TabIndex = 11
        Me.txt_kWPerTon50.Text = "0.82"
        Me.txt_kWPerTon50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_kWPerTon25
        '
        Me.txt_kWPerTon25.Location = New System.Drawing.Point(29, 16)
        Me.txt_kWPerTon25.Name = "txt_kWPerTon25"
        Me.txt_kWPerTon25.Size = New System.Drawing.Size(86, 20)
        Me.txt_kWPerTon25.TabIndex = 13
        Me.txt_kWPerTon25.Text = "0.75"
        Me.txt_kWPerTon25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Please Input ARI Rating Data. "
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(538, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 29)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Available Chillers in Database :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(150, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "% Power Equation"
        '
        'txt_Equation
        '
        Me.txt_Equation.Location = New System.Drawing.Point(249, 141)
        Me.txt_Equation.Name = "txt_Equation"
        Me.txt_Equation.ReadOnly = True
        Me.txt_Equation.Size = New System.Drawing.Size(270, 20)
        Me.txt_Equation.TabIndex = 21
        '
        'cmd_Save
        '
        Me.cmd_Save.Location = New System.Drawing.Point(208, 168)
        Me.cmd_Save.Name = "cmd_Save"
        Me.cmd_Save.Size = New System.Drawing.Size(108, 23)
        Me.cmd_Save.TabIndex = 22
        Me.cmd_Save.Text = "Save to Database"
        Me.cmd_Save.UseVisualStyleBackColor = True
        '
        'txt_ChillerName
        '
        Me.txt_ChillerName.Location = New System.Drawing.Point(87, 170)
        Me.txt_ChillerName.Name = "txt_ChillerName"
        Me.txt_ChillerName.Size = New System.Drawing.Size(115, 20)
        Me.txt_ChillerName.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 173)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Chiller Name :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Chiller Capacity (Tons) :"
        '
        'txt_CustomCapacity
        '
        Me.txt_CustomCapacity.Location = New System.Drawing.Point(120, 62)
        Me.txt_CustomCapacity.Name = "txt_CustomCapacity"
        Me.txt_CustomCapacity.Size = New System.Drawing.Size(67, 20)
        Me.txt_CustomCapacity.TabIndex = 27
        Me.txt_CustomCapacity.Text = "200"
        Me.txt_CustomCapacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_kWPerTon100)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_kWPerTon75)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_kWPerTon50)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txt_kWPerTon25)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(513, 44)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "kW/Ton at % Loading"
        '
        'PowerChart
        '
        ChartArea1.AxisX.Interval = 25.0R
        ChartArea1.AxisX.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisX.MajorGrid.Interval = 25.0R
        ChartArea1.AxisX.MajorTickMark.Interval = 25.0R
        ChartArea1.AxisX.Maximum = 100.0R
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisX.Title = "% Load"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.Red
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea1.AxisY.Title = "kW / Ton"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Red
        ChartArea1.Name = "ChartArea1"
        Me.PowerChart.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Name = "Legend1"
        Me.PowerChart.Legends.Add(Legend1)
        Me.PowerChart.Location = New System.Drawing.Point(6, 197)
        Me.PowerChart.Name = "PowerChart"
        Series2.BorderColor = System.Drawing.Color.White
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Legend = "Legend1"
        Series2.LegendText = "kW / Ton vs. % Load"
        Series2.MarkerBorderColor = System.Drawing.Color.Black
        Series2.MarkerColor = System.Drawing.Color.Red
        Series2.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series2.Name = "kW / Ton vs. % Load"
        Me.PowerChart.Series.Add(Series2)
        Me.PowerChart.Size = New System.Drawing.Size(653, 319)
        Me.PowerChart.TabIndex = 30
        Me.PowerChart.Text = "PowerChart"
        Title1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Title1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.Center
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "Chiller Performance Chart"
        Me.PowerChart.Titles.Add(Title1)
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(164, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'frm_DefineChiller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 521)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PowerChart)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txt_CustomCapacity)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt_ChillerName)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmd_Save)
        Me.Controls.Add(Me.txt_Equation)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbo_CompressorType)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmd_Input)
        Me.Controls.Add(Me.cmd_DeleteChiller)
        Me.Controls.Add(Me.lst_Chillers)
        Me.Controls.Add(Me.cmd_DefineChiller)
        Me.Name = "frm_DefineChiller"
        Me.Text = "Define Chillers"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PowerChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_DefineChiller As System.Windows.Forms.Button
    Friend WithEvents lst_Chillers As System.Windows.Forms.ListBox
    Friend WithEvents cmd_DeleteChiller As System.Windows.Forms.Button
    Friend WithEvents cmd_Input As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbo_CompressorType As System.Windows.Forms.ComboBox
    Friend WithEvents txt_kWPerTon100 As System.Windows.Forms.TextBox
    Friend WithEvents txt_kWPerTon75 As System.Windows.Forms.TextBox
    Friend WithEvents txt_kWPerTon50 As System.Windows.Forms.TextBox
    Friend WithEvents txt_kWPerTon25 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_Equation As System.Windows.Forms.TextBox
    Friend WithEvents cmd_Save As System.Windows.Forms.Button
    Friend WithEvents txt_ChillerName As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_CustomCapacity As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PowerChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
