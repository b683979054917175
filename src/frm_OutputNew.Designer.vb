<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_OutputNew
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
        Me.fra_Proposed = New System.Windows.Forms.GroupBox()
        Me.fra_ProposedEnergy = New System.Windows.Forms.GroupBox()
        Me.txt_MMBtuTotal = New System.Windows.Forms.TextBox()
        Me.txt_CostTotal = New System.Windows.Forms.TextBox()
        Me.txt_EnergyTotal = New System.Windows.Forms.TextBox()
        Me.lbl_TotalConsumption = New System.Windows.Forms.Label()
        Me.lbl_TotalMMBtu = New System.Windows.Forms.Label()
        Me.lbl_TotalkWh = New System.Windows.Forms.Label()
        Me.txt_PumpCostTotal = New System.Windows.Forms.TextBox()
        Me.txt_PumpEnergyTotal = New System.Windows.Forms.TextBox()
        Me.lbl_PumpConsumption = New System.Windows.Forms.Label()
        Me.lbl_PumpkWh = New System.Windows.Forms.Label()
        Me.txt_TowerCostTotal = New System.Windows.Forms.TextBox()
        Me.txt_TowerkWhTotal = New System.Windows.Forms.TextBox()
        Me.lbl_TowerConsumption = New System.Windows.Forms.Label()
        Me.lbl_TowerkWh = New System.Windows.Forms.Label()
        Me.txt_ChillerMMBtuCostTotal = New System.Windows.Forms.TextBox()
        Me.txt_ChillerMMBtuTotal = New System.Windows.Forms.TextBox()
        Me.txt_ChillerkWhCostTotal = New System.Windows.Forms.TextBox()
        Me.txt_ChillerkWhTotal = New System.Windows.Forms.TextBox()
        Me.lbl_ChillerConsumption = New System.Windows.Forms.Label()
        Me.lbl_ChillerMMBtu = New System.Windows.Forms.Label()
        Me.lbl_ChillerkWh = New System.Windows.Forms.Label()
        Me.fra_ProposedChillerOutput = New System.Windows.Forms.GroupBox()
        Me.fra_Chiller4 = New System.Windows.Forms.GroupBox()
        Me.txt_FLE4 = New System.Windows.Forms.TextBox()
        Me.txt_Age4 = New System.Windows.Forms.TextBox()
        Me.txt_Capacity4 = New System.Windows.Forms.TextBox()
        Me.txt_Compressor4 = New System.Windows.Forms.TextBox()
        Me.fra_Chiller3 = New System.Windows.Forms.GroupBox()
        Me.txt_FLE3 = New System.Windows.Forms.TextBox()
        Me.txt_Age3 = New System.Windows.Forms.TextBox()
        Me.txt_Capacity3 = New System.Windows.Forms.TextBox()
        Me.txt_Compressor3 = New System.Windows.Forms.TextBox()
        Me.fra_Chiller2 = New System.Windows.Forms.GroupBox()
        Me.txt_FLE2 = New System.Windows.Forms.TextBox()
        Me.txt_Age2 = New System.Windows.Forms.TextBox()
        Me.txt_Capacity2 = New System.Windows.Forms.TextBox()
        Me.txt_Compressor2 = New System.Windows.Forms.TextBox()
        Me.fra_Chiller1 = New System.Windows.Forms.GroupBox()
        Me.txt_FLE1 = New System.Windows.Forms.TextBox()
        Me.txt_Age1 = New System.Windows.Forms.TextBox()
        Me.txt_Capacity1 = New System.Windows.Forms.TextBox()
        Me.txt_Compressor1 = New System.Windows.Forms.TextBox()
        Me.fra_Chiller0 = New System.Windows.Forms.GroupBox()
        Me.txt_FLE0 = New System.Windows.Forms.TextBox()
        Me.txt_Age0 = New System.Windows.Forms.TextBox()
        Me.txt_Capacity0 = New System.Windows.Forms.TextBox()
        Me.txt_Compressor0 = New System.Windows.Forms.TextBox()
        Me.lbl_Compressor = New System.Windows.Forms.Label()
        Me.lbl_Age = New System.Windows.Forms.Label()
        Me.lbl_Capacity = New System.Windows.Forms.Label()
        Me.lbl_FLE = New System.Windows.Forms.Label()
        Me.fra_PumpOutput = New System.Windows.Forms.GroupBox()
        Me.lbl_CW = New System.Windows.Forms.Label()
        Me.lbl_CHW = New System.Windows.Forms.Label()
        Me.txt_CWMotorEff = New System.Windows.Forms.TextBox()
        Me.txt_CHWMotorEff = New System.Windows.Forms.TextBox()
        Me.lbl_MotorEff = New System.Windows.Forms.Label()
        Me.txt_CWPumpEff = New System.Windows.Forms.TextBox()
        Me.txt_CHWPumpEff = New System.Windows.Forms.TextBox()
        Me.txt_CWPumpMotorSize = New System.Windows.Forms.TextBox()
        Me.txt_CHWPumpMotorSize = New System.Windows.Forms.TextBox()
        Me.txt_CWVariable_YN = New System.Windows.Forms.TextBox()
        Me.txt_CHWVariable_YN = New System.Windows.Forms.TextBox()
        Me.txt_CWPumpFlow = New System.Windows.Forms.TextBox()
        Me.lbl_PumpEff = New System.Windows.Forms.Label()
        Me.txt_CHWPumpFlow = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_Flow = New System.Windows.Forms.Label()
        Me.lbl_Variable_YN = New System.Windows.Forms.Label()
        Me.fra_TowerOutput = New System.Windows.Forms.GroupBox()
        Me.txt_TowerTonnage_Output = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_TowerSizing_Output = New System.Windows.Forms.TextBox()
        Me.lbl_TowerSizing_Output = New System.Windows.Forms.Label()
        Me.txt_FanNum_Output = New System.Windows.Forms.TextBox()
        Me.txt_FanHP_Output = New System.Windows.Forms.TextBox()
        Me.txt_TowerNum_Output = New System.Windows.Forms.TextBox()
        Me.txt_TowerType_Output = New System.Windows.Forms.TextBox()
        Me.lbl_FanNum_Output = New System.Windows.Forms.Label()
        Me.lbl_FanHP_Output = New System.Windows.Forms.Label()
        Me.lbl_TowerNum_Output = New System.Windows.Forms.Label()
        Me.lbl_TowerType_Output = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lbl_OutputComment = New System.Windows.Forms.Label()
        Me.fra_WaterCooledOutput = New System.Windows.Forms.GroupBox()
        Me.txt_Follow_Output = New System.Windows.Forms.TextBox()
        Me.txt_CWT_Output = New System.Windows.Forms.TextBox()
        Me.txt_CWT_YN_Output = New System.Windows.Forms.TextBox()
        Me.lbl_Follow_Output = New System.Windows.Forms.Label()
        Me.lbl_CWT_Output = New System.Windows.Forms.Label()
        Me.lbl_CWT_YN_Output = New System.Windows.Forms.Label()
        Me.fra_AirCooledOutput = New System.Windows.Forms.GroupBox()
        Me.txt_AirFollow_Output = New System.Windows.Forms.TextBox()
        Me.lbl_AirFollow_Output = New System.Windows.Forms.Label()
        Me.txt_Indoor_Output = New System.Windows.Forms.TextBox()
        Me.txt_AC_Source_Output = New System.Windows.Forms.TextBox()
        Me.txt_OADT_Output = New System.Windows.Forms.TextBox()
        Me.lbl_Indoor_Output = New System.Windows.Forms.Label()
        Me.lbl_AC_Source_Output = New System.Windows.Forms.Label()
        Me.lbl_OADT_Output = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmd_Exit = New System.Windows.Forms.Button()
        Me.cmd_ShowSystemGraphic = New System.Windows.Forms.Button()
        Me.Cmd_ToInputScreen = New System.Windows.Forms.Button()
        Me.cmd_ProposedTowerSummary = New System.Windows.Forms.Button()
        Me.cmd_ProposedPump = New System.Windows.Forms.Button()
        Me.cmd_ProposedChillerSummary = New System.Windows.Forms.Button()
        Me.fra_BasicsOutput = New System.Windows.Forms.GroupBox()
        Me.txt_CoolType_Output = New System.Windows.Forms.TextBox()
        Me.txt_Location_Output = New System.Windows.Forms.TextBox()
        Me.txt_CHWT_Output = New System.Windows.Forms.TextBox()
        Me.txt_NC_Output = New System.Windows.Forms.TextBox()
        Me.lbl_CoolType_Output = New System.Windows.Forms.Label()
        Me.lbl_Location_Output = New System.Windows.Forms.Label()
        Me.lbl_CHWT_Output = New System.Windows.Forms.Label()
        Me.lbl_NC_Output = New System.Windows.Forms.Label()
        Me.fra_Proposed.SuspendLayout()
        Me.fra_ProposedEnergy.SuspendLayout()
        Me.fra_ProposedChillerOutput.SuspendLayout()
        Me.fra_Chiller4.SuspendLayout()
        Me.fra_Chiller3.SuspendLayout()
        Me.fra_Chiller2.SuspendLayout()
        Me.fra_Chiller1.SuspendLayout()
        Me.fra_Chiller0.SuspendLayout()
        Me.fra_PumpOutput.SuspendLayout()
        Me.fra_TowerOutput.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.fra_WaterCooledOutput.SuspendLayout()
        Me.fra_AirCooledOutput.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_BasicsOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'fra_Proposed
        '
        Me.fra_Proposed.Controls.Add(Me.fra_ProposedEnergy)
        Me.fra_Proposed.Controls.Add(Me.fra_ProposedChillerOutput)
        Me.fra_Proposed.Controls.Add(Me.fra_PumpOutput)
        Me.fra_Proposed.Controls.Add(Me.fra_TowerOutput)
        Me.fra_Proposed.Controls.Add(Me.GroupBox5)
        Me.fra_Proposed.Controls.Add(Me.fra_WaterCooledOutput)
        Me.fra_Proposed.Controls.Add(Me.fra_AirCooledOutput)
        Me.fra_Proposed.Controls.Add(Me.GroupBox4)
        Me.fra_Proposed.Controls.Add(Me.fra_BasicsOutput)
        Me.fra_Proposed.Location = New System.Drawing.Point(5, 7)
        Me.fra_Proposed.Name = "fra_Proposed"
        Me.fra_Proposed.Size = New System.Drawing.Size(605, 585)
        Me.fra_Proposed.TabIndex = 1
        Me.fra_Proposed.TabStop = False
        Me.fra_Proposed.Text = "Proposed Chiller System"
        '
        'fra_ProposedEnergy
        '
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_MMBtuTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_CostTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_EnergyTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_TotalConsumption)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_TotalMMBtu)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_TotalkWh)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_PumpCostTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_PumpEnergyTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_PumpConsumption)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_PumpkWh)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_TowerCostTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_TowerkWhTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_TowerConsumption)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_TowerkWh)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_ChillerMMBtuCostTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_ChillerMMBtuTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_ChillerkWhCostTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.txt_ChillerkWhTotal)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_ChillerConsumption)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_ChillerMMBtu)
        Me.fra_ProposedEnergy.Controls.Add(Me.lbl_ChillerkWh)
        Me.fra_ProposedEnergy.Location = New System.Drawing.Point(254, 301)
        Me.fra_ProposedEnergy.Name = "fra_ProposedEnergy"
        Me.fra_ProposedEnergy.Size = New System.Drawing.Size(241, 284)
        Me.fra_ProposedEnergy.TabIndex = 21
        Me.fra_ProposedEnergy.TabStop = False
        Me.fra_ProposedEnergy.Text = "Energy Summary"
        '
        'txt_MMBtuTotal
        '
        Me.txt_MMBtuTotal.BackColor = System.Drawing.Color.White
        Me.txt_MMBtuTotal.Location = New System.Drawing.Point(9, 237)
        Me.txt_MMBtuTotal.Name = "txt_MMBtuTotal"
        Me.txt_MMBtuTotal.ReadOnly = True
        Me.txt_MMBtuTotal.Size = New System.Drawing.Size(95, 20)
        Me.txt_MMBtuTotal.TabIndex = 35
        Me.txt_MMBtuTotal.TabStop = False
        Me.txt_MMBtuTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MMBtuTotal.Visible = False
        '
        'txt_CostTotal
        '
        Me.txt_CostTotal.BackColor = System.Drawing.Color.White
        Me.txt_CostTotal.Location = New System.Drawing.Point(146, 211)
        Me.txt_CostTotal.Name = "txt_CostTotal"
        Me.txt_CostTotal.ReadOnly = True
        Me.txt_CostTotal.Size = New System.Drawing.Size(89, 20)
        Me.txt_CostTotal.TabIndex = 34
        Me.txt_CostTotal.TabStop = False
        Me.txt_CostTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_EnergyTotal
        '
        Me.txt_EnergyTotal.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal.Location = New System.Drawing.Point(9, 211)
        Me.txt_EnergyTotal.Name = "txt_EnergyTotal"
        Me.txt_EnergyTotal.ReadOnly = True
        Me.txt_EnergyTotal.Size = New System.Drawing.Size(95, 20)
        Me.txt_EnergyTotal.TabIndex = 33
        Me.txt_EnergyTotal.TabStop = False
        Me.txt_EnergyTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_TotalConsumption
        '
        Me.lbl_TotalConsumption.AutoSize = True
        Me.lbl_TotalConsumption.Location = New System.Drawing.Point(7, 195)
        Me.lbl_TotalConsumption.Name = "lbl_TotalConsumption"
        Me.lbl_TotalConsumption.Size = New System.Drawing.Size(70, 13)
        Me.lbl_TotalConsumption.TabIndex = 32
        Me.lbl_TotalConsumption.Text = "Total Energy:"
        '
        'lbl_TotalMMBtu
        '
        Me.lbl_TotalMMBtu.AutoSize = True
        Me.lbl_TotalMMBtu.Location = New System.Drawing.Point(105, 240)
        Me.lbl_TotalMMBtu.Name = "lbl_TotalMMBtu"
        Me.lbl_TotalMMBtu.Size = New System.Drawing.Size(41, 13)
        Me.lbl_TotalMMBtu.TabIndex = 31
        Me.lbl_TotalMMBtu.Text = "MMBtu"
        Me.lbl_TotalMMBtu.Visible = False
        '
        'lbl_TotalkWh
        '
        Me.lbl_TotalkWh.AutoSize = True
        Me.lbl_TotalkWh.Location = New System.Drawing.Point(110, 214)
        Me.lbl_TotalkWh.Name = "lbl_TotalkWh"
        Me.lbl_TotalkWh.Size = New System.Drawing.Size(30, 13)
        Me.lbl_TotalkWh.TabIndex = 30
        Me.lbl_TotalkWh.Text = "kWh"
        '
        'txt_PumpCostTotal
        '
        Me.txt_PumpCostTotal.BackColor = System.Drawing.Color.White
        Me.txt_PumpCostTotal.Location = New System.Drawing.Point(149, 140)
        Me.txt_PumpCostTotal.Name = "txt_PumpCostTotal"
        Me.txt_PumpCostTotal.ReadOnly = True
        Me.txt_PumpCostTotal.Size = New System.Drawing.Size(85, 20)
        Me.txt_PumpCostTotal.TabIndex = 29
        Me.txt_PumpCostTotal.TabStop = False
        Me.txt_PumpCostTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_PumpEnergyTotal
        '
        Me.txt_PumpEnergyTotal.BackColor = System.Drawing.Color.White
        Me.txt_PumpEnergyTotal.Location = New System.Drawing.Point(8, 140)
        Me.txt_PumpEnergyTotal.Name = "txt_PumpEnergyTotal"
        Me.txt_PumpEnergyTotal.ReadOnly = True
        Me.txt_PumpEnergyTotal.Size = New System.Drawing.Size(95, 20)
        Me.txt_PumpEnergyTotal.TabIndex = 28
        Me.txt_PumpEnergyTotal.TabStop = False
        Me.txt_PumpEnergyTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_PumpConsumption
        '
        Me.lbl_PumpConsumption.AutoSize = True
        Me.lbl_PumpConsumption.Location = New System.Drawing.Point(6, 124)
        Me.lbl_PumpConsumption.Name = "lbl_PumpConsumption"
        Me.lbl_PumpConsumption.Size = New System.Drawing.Size(73, 13)
        Me.lbl_PumpConsumption.TabIndex = 27
        Me.lbl_PumpConsumption.Text = "Pump Energy:"
        '
        'lbl_PumpkWh
        '
        Me.lbl_PumpkWh.AutoSize = True
        Me.lbl_PumpkWh.Location = New System.Drawing.Point(109, 143)
        Me.lbl_PumpkWh.Name = "lbl_PumpkWh"
        Me.lbl_PumpkWh.Size = New System.Drawing.Size(30, 13)
        Me.lbl_PumpkWh.TabIndex = 26
        Me.lbl_PumpkWh.Text = "kWh"
        '
        'txt_TowerCostTotal
        '
        Me.txt_TowerCostTotal.BackColor = System.Drawing.Color.White
        Me.txt_TowerCostTotal.Location = New System.Drawing.Point(146, 97)
        Me.txt_TowerCostTotal.Name = "txt_TowerCostTotal"
        Me.txt_TowerCostTotal.ReadOnly = True
        Me.txt_TowerCostTotal.Size = New System.Drawing.Size(88, 20)
        Me.txt_TowerCostTotal.TabIndex = 25
        Me.txt_TowerCostTotal.TabStop = False
        Me.txt_TowerCostTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerkWhTotal
        '
        Me.txt_TowerkWhTotal.BackColor = System.Drawing.Color.White
        Me.txt_TowerkWhTotal.Location = New System.Drawing.Point(8, 97)
        Me.txt_TowerkWhTotal.Name = "txt_TowerkWhTotal"
        Me.txt_TowerkWhTotal.ReadOnly = True
        Me.txt_TowerkWhTotal.Size = New System.Drawing.Size(96, 20)
        Me.txt_TowerkWhTotal.TabIndex = 24
        Me.txt_TowerkWhTotal.TabStop = False
        Me.txt_TowerkWhTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_TowerConsumption
        '
        Me.lbl_TowerConsumption.AutoSize = True
        Me.lbl_TowerConsumption.Location = New System.Drawing.Point(6, 81)
        Me.lbl_TowerConsumption.Name = "lbl_TowerConsumption"
        Me.lbl_TowerConsumption.Size = New System.Drawing.Size(76, 13)
        Me.lbl_TowerConsumption.TabIndex = 23
        Me.lbl_TowerConsumption.Text = "Tower Energy:"
        '
        'lbl_TowerkWh
        '
        Me.lbl_TowerkWh.AutoSize = True
        Me.lbl_TowerkWh.Location = New System.Drawing.Point(109, 100)
        Me.lbl_TowerkWh.Name = "lbl_TowerkWh"
        Me.lbl_TowerkWh.Size = New System.Drawing.Size(30, 13)
        Me.lbl_TowerkWh.TabIndex = 22
        Me.lbl_TowerkWh.Text = "kWh"
        '
        'txt_ChillerMMBtuCostTotal
        '
        Me.txt_ChillerMMBtuCostTotal.BackColor = System.Drawing.Color.White
        Me.txt_ChillerMMBtuCostTotal.Location = New System.Drawing.Point(152, 58)
        Me.txt_ChillerMMBtuCostTotal.Name = "txt_ChillerMMBtuCostTotal"
        Me.txt_ChillerMMBtuCostTotal.ReadOnly = True
        Me.txt_ChillerMMBtuCostTotal.Size = New System.Drawing.Size(83, 20)
        Me.txt_ChillerMMBtuCostTotal.TabIndex = 21
        Me.txt_ChillerMMBtuCostTotal.TabStop = False
        Me.txt_ChillerMMBtuCostTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_ChillerMMBtuCostTotal.Visible = False
        '
        'txt_ChillerMMBtuTotal
        '
        Me.txt_ChillerMMBtuTotal.BackColor = System.Drawing.Color.White
        Me.txt_ChillerMMBtuTotal.Location = New System.Drawing.Point(9, 58)
        Me.txt_ChillerMMBtuTotal.Name = "txt_ChillerMMBtuTotal"
        Me.txt_ChillerMMBtuTotal.ReadOnly = True
        Me.txt_ChillerMMBtuTotal.Size = New System.Drawing.Size(83, 20)
        Me.txt_ChillerMMBtuTotal.TabIndex = 20
        Me.txt_ChillerMMBtuTotal.TabStop = False
        Me.txt_ChillerMMBtuTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_ChillerMMBtuTotal.Visible = False
        '
        'txt_ChillerkWhCostTotal
        '
        Me.txt_ChillerkWhCostTotal.BackColor = System.Drawing.Color.White
        Me.txt_ChillerkWhCostTotal.Location = New System.Drawing.Point(146, 32)
        Me.txt_ChillerkWhCostTotal.Name = "txt_ChillerkWhCostTotal"
        Me.txt_ChillerkWhCostTotal.ReadOnly = True
        Me.txt_ChillerkWhCostTotal.Size = New System.Drawing.Size(89, 20)
        Me.txt_ChillerkWhCostTotal.TabIndex = 19
        Me.txt_ChillerkWhCostTotal.TabStop = False
        Me.txt_ChillerkWhCostTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_ChillerkWhTotal
        '
        Me.txt_ChillerkWhTotal.BackColor = System.Drawing.Color.White
        Me.txt_ChillerkWhTotal.Location = New System.Drawing.Point(9, 32)
        Me.txt_ChillerkWhTotal.Name = "txt_ChillerkWhTotal"
        Me.txt_ChillerkWhTotal.ReadOnly = True
        Me.txt_ChillerkWhTotal.Size = New System.Drawing.Size(95, 20)
        Me.txt_ChillerkWhTotal.TabIndex = 10
        Me.txt_ChillerkWhTotal.TabStop = False
        Me.txt_ChillerkWhTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_ChillerConsumption
        '
        Me.lbl_ChillerConsumption.AutoSize = True
        Me.lbl_ChillerConsumption.Location = New System.Drawing.Point(7, 16)
        Me.lbl_ChillerConsumption.Name = "lbl_ChillerConsumption"
        Me.lbl_ChillerConsumption.Size = New System.Drawing.Size(74, 13)
        Me.lbl_ChillerConsumption.TabIndex = 2
        Me.lbl_ChillerConsumption.Text = "Chiller Energy:"
        '
        'lbl_ChillerMMBtu
        '
        Me.lbl_ChillerMMBtu.AutoSize = True
        Me.lbl_ChillerMMBtu.Location = New System.Drawing.Point(105, 61)
        Me.lbl_ChillerMMBtu.Name = "lbl_ChillerMMBtu"
        Me.lbl_ChillerMMBtu.Size = New System.Drawing.Size(41, 13)
        Me.lbl_ChillerMMBtu.TabIndex = 1
        Me.lbl_ChillerMMBtu.Text = "MMBtu"
        Me.lbl_ChillerMMBtu.Visible = False
        '
        'lbl_ChillerkWh
        '
        Me.lbl_ChillerkWh.AutoSize = True
        Me.lbl_ChillerkWh.Location = New System.Drawing.Point(110, 35)
        Me.lbl_ChillerkWh.Name = "lbl_ChillerkWh"
        Me.lbl_ChillerkWh.Size = New System.Drawing.Size(30, 13)
        Me.lbl_ChillerkWh.TabIndex = 0
        Me.lbl_ChillerkWh.Text = "kWh"
        '
        'fra_ProposedChillerOutput
        '
        Me.fra_ProposedChillerOutput.Controls.Add(Me.fra_Chiller4)
        Me.fra_ProposedChillerOutput.Controls.Add(Me.fra_Chiller3)
        Me.fra_ProposedChillerOutput.Controls.Add(Me.fra_Chiller2)
        Me.fra_ProposedChillerOutput.Controls.Add(Me.fra_Chiller1)
        Me.fra_ProposedChillerOutput.Controls.Add(Me.fra_Chiller0)
        Me.fra_ProposedChillerOutput.Controls.Add(Me.lbl_Compressor)
        Me.fra_ProposedChillerOutput.Controls.Add(Me.lbl_Age)
        Me.fra_ProposedChillerOutput.Controls.Add(Me.lbl_Capacity)
        Me.fra_ProposedChillerOutput.Controls.Add(Me.lbl_FLE)
        Me.fra_ProposedChillerOutput.Location = New System.Drawing.Point(8, 276)
        Me.fra_ProposedChillerOutput.Name = "fra_ProposedChillerOutput"
        Me.fra_ProposedChillerOutput.Size = New System.Drawing.Size(239, 252)
        Me.fra_ProposedChillerOutput.TabIndex = 21
        Me.fra_ProposedChillerOutput.TabStop = False
        Me.fra_ProposedChillerOutput.Text = "Proposed Chiller Summary"
        '
        'fra_Chiller4
        '
        Me.fra_Chiller4.Controls.Add(Me.txt_FLE4)
        Me.fra_Chiller4.Controls.Add(Me.txt_Age4)
        Me.fra_Chiller4.Controls.Add(Me.txt_Capacity4)
        Me.fra_Chiller4.Controls.Add(Me.txt_Compressor4)
        Me.fra_Chiller4.Location = New System.Drawing.Point(2, 204)
        Me.fra_Chiller4.Name = "fra_Chiller4"
        Me.fra_Chiller4.Size = New System.Drawing.Size(232, 37)
        Me.fra_Chiller4.TabIndex = 10
        Me.fra_Chiller4.TabStop = False
        Me.fra_Chiller4.Text = "Chiller 5"
        '
        'txt_FLE4
        '
        Me.txt_FLE4.BackColor = System.Drawing.Color.White
        Me.txt_FLE4.Location = New System.Drawing.Point(185, 13)
        Me.txt_FLE4.Name = "txt_FLE4"
        Me.txt_FLE4.ReadOnly = True
        Me.txt_FLE4.Size = New System.Drawing.Size(38, 20)
        Me.txt_FLE4.TabIndex = 3
        Me.txt_FLE4.TabStop = False
        Me.txt_FLE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Age4
        '
        Me.txt_Age4.BackColor = System.Drawing.Color.White
        Me.txt_Age4.Location = New System.Drawing.Point(137, 13)
        Me.txt_Age4.Name = "txt_Age4"
        Me.txt_Age4.ReadOnly = True
        Me.txt_Age4.Size = New System.Drawing.Size(38, 20)
        Me.txt_Age4.TabIndex = 2
        Me.txt_Age4.TabStop = False
        Me.txt_Age4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Capacity4
        '
        Me.txt_Capacity4.BackColor = System.Drawing.Color.White
        Me.txt_Capacity4.Location = New System.Drawing.Point(88, 13)
        Me.txt_Capacity4.Name = "txt_Capacity4"
        Me.txt_Capacity4.ReadOnly = True
        Me.txt_Capacity4.Size = New System.Drawing.Size(38, 20)
        Me.txt_Capacity4.TabIndex = 1
        Me.txt_Capacity4.TabStop = False
        Me.txt_Capacity4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Compressor4
        '
        Me.txt_Compressor4.BackColor = System.Drawing.Color.White
        Me.txt_Compressor4.Location = New System.Drawing.Point(7, 13)
        Me.txt_Compressor4.Name = "txt_Compressor4"
        Me.txt_Compressor4.ReadOnly = True
        Me.txt_Compressor4.Size = New System.Drawing.Size(73, 20)
        Me.txt_Compressor4.TabIndex = 0
        Me.txt_Compressor4.TabStop = False
        Me.txt_Compressor4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fra_Chiller3
        '
        Me.fra_Chiller3.Controls.Add(Me.txt_FLE3)
        Me.fra_Chiller3.Controls.Add(Me.txt_Age3)
        Me.fra_Chiller3.Controls.Add(Me.txt_Capacity3)
        Me.fra_Chiller3.Controls.Add(Me.txt_Compressor3)
        Me.fra_Chiller3.Location = New System.Drawing.Point(2, 165)
        Me.fra_Chiller3.Name = "fra_Chiller3"
        Me.fra_Chiller3.Size = New System.Drawing.Size(232, 37)
        Me.fra_Chiller3.TabIndex = 10
        Me.fra_Chiller3.TabStop = False
        Me.fra_Chiller3.Text = "Chiller 4"
        '
        'txt_FLE3
        '
        Me.txt_FLE3.BackColor = System.Drawing.Color.White
        Me.txt_FLE3.Location = New System.Drawing.Point(185, 13)
        Me.txt_FLE3.Name = "txt_FLE3"
        Me.txt_FLE3.ReadOnly = True
        Me.txt_FLE3.Size = New System.Drawing.Size(38, 20)
        Me.txt_FLE3.TabIndex = 3
        Me.txt_FLE3.TabStop = False
        Me.txt_FLE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Age3
        '
        Me.txt_Age3.BackColor = System.Drawing.Color.White
        Me.txt_Age3.Location = New System.Drawing.Point(137, 13)
        Me.txt_Age3.Name = "txt_Age3"
        Me.txt_Age3.ReadOnly = True
        Me.txt_Age3.Size = New System.Drawing.Size(38, 20)
        Me.txt_Age3.TabIndex = 2
        Me.txt_Age3.TabStop = False
        Me.txt_Age3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Capacity3
        '
        Me.txt_Capacity3.BackColor = System.Drawing.Color.White
        Me.txt_Capacity3.Location = New System.Drawing.Point(88, 13)
        Me.txt_Capacity3.Name = "txt_Capacity3"
        Me.txt_Capacity3.ReadOnly = True
        Me.txt_Capacity3.Size = New System.Drawing.Size(38, 20)
        Me.txt_Capacity3.TabIndex = 1
        Me.txt_Capacity3.TabStop = False
        Me.txt_Capacity3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Compressor3
        '
        Me.txt_Compressor3.BackColor = System.Drawing.Color.White
        Me.txt_Compressor3.Location = New System.Drawing.Point(7, 13)
        Me.txt_Compressor3.Name = "txt_Compressor3"
        Me.txt_Compressor3.ReadOnly = True
        Me.txt_Compressor3.Size = New System.Drawing.Size(73, 20)
        Me.txt_Compressor3.TabIndex = 0
        Me.txt_Compressor3.TabStop = False
        Me.txt_Compressor3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fra_Chiller2
        '
        Me.fra_Chiller2.Controls.Add(Me.txt_FLE2)
        Me.fra_Chiller2.Controls.Add(Me.txt_Age2)
        Me.fra_Chiller2.Controls.Add(Me.txt_Capacity2)
        Me.fra_Chiller2.Controls.Add(Me.txt_Compressor2)
        Me.fra_Chiller2.Location = New System.Drawing.Point(2, 126)
        Me.fra_Chiller2.Name = "fra_Chiller2"
        Me.fra_Chiller2.Size = New System.Drawing.Size(232, 37)
        Me.fra_Chiller2.TabIndex = 9
        Me.fra_Chiller2.TabStop = False
        Me.fra_Chiller2.Text = "Chiller 3"
        '
        'txt_FLE2
        '
        Me.txt_FLE2.BackColor = System.Drawing.Color.White
        Me.txt_FLE2.Location = New System.Drawing.Point(185, 13)
        Me.txt_FLE2.Name = "txt_FLE2"
        Me.txt_FLE2.ReadOnly = True
        Me.txt_FLE2.Size = New System.Drawing.Size(38, 20)
        Me.txt_FLE2.TabIndex = 3
        Me.txt_FLE2.TabStop = False
        Me.txt_FLE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Age2
        '
        Me.txt_Age2.BackColor = System.Drawing.Color.White
        Me.txt_Age2.Location = New System.Drawing.Point(137, 13)
        Me.txt_Age2.Name = "txt_Age2"
        Me.txt_Age2.ReadOnly = True
        Me.txt_Age2.Size = New System.Drawing.Size(38, 20)
        Me.txt_Age2.TabIndex = 2
        Me.txt_Age2.TabStop = False
        Me.txt_Age2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Capacity2
        '
        Me.txt_Capacity2.BackColor = System.Drawing.Color.White
        Me.txt_Capacity2.Location = New System.Drawing.Point(88, 13)
        Me.txt_Capacity2.Name = "txt_Capacity2"
        Me.txt_Capacity2.ReadOnly = True
        Me.txt_Capacity2.Size = New System.Drawing.Size(38, 20)
        Me.txt_Capacity2.TabIndex = 1
        Me.txt_Capacity2.TabStop = False
        Me.txt_Capacity2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Compressor2
        '
        Me.txt_Compressor2.BackColor = System.Drawing.Color.White
        Me.txt_Compressor2.Location = New System.Drawing.Point(7, 13)
        Me.txt_Compressor2.Name = "txt_Compressor2"
        Me.txt_Compressor2.ReadOnly = True
        Me.txt_Compressor2.Size = New System.Drawing.Size(73, 20)
        Me.txt_Compressor2.TabIndex = 0
        Me.txt_Compressor2.TabStop = False
        Me.txt_Compressor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fra_Chiller1
        '
        Me.fra_Chiller1.Controls.Add(Me.txt_FLE1)
        Me.fra_Chiller1.Controls.Add(Me.txt_Age1)
        Me.fra_Chiller1.Controls.Add(Me.txt_Capacity1)
        Me.fra_Chiller1.Controls.Add(Me.txt_Compressor1)
        Me.fra_Chiller1.Location = New System.Drawing.Point(2, 87)
        Me.fra_Chiller1.Name = "fra_Chiller1"
        Me.fra_Chiller1.Size = New System.Drawing.Size(232, 37)
        Me.fra_Chiller1.TabIndex = 8
        Me.fra_Chiller1.TabStop = False
        Me.fra_Chiller1.Text = "Chiller 2"
        '
        'txt_FLE1
        '
        Me.txt_FLE1.BackColor = System.Drawing.Color.White
        Me.txt_FLE1.Location = New System.Drawing.Point(185, 13)
        Me.txt_FLE1.Name = "txt_FLE1"
        Me.txt_FLE1.ReadOnly = True
        Me.txt_FLE1.Size = New System.Drawing.Size(38, 20)
        Me.txt_FLE1.TabIndex = 3
        Me.txt_FLE1.TabStop = False
        Me.txt_FLE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Age1
        '
        Me.txt_Age1.BackColor = System.Drawing.Color.White
        Me.txt_Age1.Location = New System.Drawing.Point(137, 13)
        Me.txt_Age1.Name = "txt_Age1"
        Me.txt_Age1.ReadOnly = True
        Me.txt_Age1.Size = New System.Drawing.Size(38, 20)
        Me.txt_Age1.TabIndex = 2
        Me.txt_Age1.TabStop = False
        Me.txt_Age1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Capacity1
        '
        Me.txt_Capacity1.BackColor = System.Drawing.Color.White
        Me.txt_Capacity1.Location = New System.Drawing.Point(88, 13)
        Me.txt_Capacity1.Name = "txt_Capacity1"
        Me.txt_Capacity1.ReadOnly = True
        Me.txt_Capacity1.Size = New System.Drawing.Size(38, 20)
        Me.txt_Capacity1.TabIndex = 1
        Me.txt_Capacity1.TabStop = False
        Me.txt_Capacity1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Compressor1
        '
        Me.txt_Compressor1.BackColor = System.Drawing.Color.White
        Me.txt_Compressor1.Location = New System.Drawing.Point(7, 13)
        Me.txt_Compressor1.Name = "txt_Compressor1"
        Me.txt_Compressor1.ReadOnly = True
        Me.txt_Compressor1.Size = New System.Drawing.Size(73, 20)
        Me.txt_Compressor1.TabIndex = 0
        Me.txt_Compressor1.TabStop = False
        Me.txt_Compressor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fra_Chiller0
        '
        Me.fra_Chiller0.Controls.Add(Me.txt_FLE0)
        Me.fra_Chiller0.Controls.Add(Me.txt_Age0)
        Me.fra_Chiller0.Controls.Add(Me.txt_Capacity0)
        Me.fra_Chiller0.Controls.Add(Me.txt_Compressor0)
        Me.fra_Chiller0.Location = New System.Drawing.Point(2, 48)
        Me.fra_Chiller0.Name = "fra_Chiller0"
        Me.fra_Chiller0.Size = New System.Drawing.Size(232, 37)
        Me.fra_Chiller0.TabIndex = 7
        Me.fra_Chiller0.TabStop = False
        Me.fra_Chiller0.Text = "Chiller 1"
        '
        'txt_FLE0
        '
        Me.txt_FLE0.BackColor = System.Drawing.Color.White
        Me.txt_FLE0.Location = New System.Drawing.Point(185, 13)
        Me.txt_FLE0.Name = "txt_FLE0"
        Me.txt_FLE0.ReadOnly = True
        Me.txt_FLE0.Size = New System.Drawing.Size(38, 20)
        Me.txt_FLE0.TabIndex = 3
        Me.txt_FLE0.TabStop = False
        Me.txt_FLE0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Age0
        '
        Me.txt_Age0.BackColor = System.Drawing.Color.White
        Me.txt_Age0.Location = New System.Drawing.Point(137, 13)
        Me.txt_Age0.Name = "txt_Age0"
        Me.txt_Age0.ReadOnly = True
        Me.txt_Age0.Size = New System.Drawing.Size(38, 20)
        Me.txt_Age0.TabIndex = 2
        Me.txt_Age0.TabStop = False
        Me.txt_Age0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Capacity0
        '
        Me.txt_Capacity0.BackColor = System.Drawing.Color.White
        Me.txt_Capacity0.Location = New System.Drawing.Point(88, 13)
        Me.txt_Capacity0.Name = "txt_Capacity0"
        Me.txt_Capacity0.ReadOnly = True
        Me.txt_Capacity0.Size = New System.Drawing.Size(38, 20)
        Me.txt_Capacity0.TabIndex = 1
        Me.txt_Capacity0.TabStop = False
        Me.txt_Capacity0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Compressor0
        '
        Me.txt_Compressor0.BackColor = System.Drawing.Color.White
        Me.txt_Compressor0.Location = New System.Drawing.Point(7, 13)
        Me.txt_Compressor0.Name = "txt_Compressor0"
        Me.txt_Compressor0.ReadOnly = True
        Me.txt_Compressor0.Size = New System.Drawing.Size(73, 20)
        Me.txt_Compressor0.TabIndex = 0
        Me.txt_Compressor0.TabStop = False
        Me.txt_Compressor0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Compressor
        '
        Me.lbl_Compressor.Location = New System.Drawing.Point(5, 18)
        Me.lbl_Compressor.Name = "lbl_Compressor"
        Me.lbl_Compressor.Size = New System.Drawing.Size(62, 28)
        Me.lbl_Compressor.TabIndex = 6
        Me.lbl_Compressor.Text = "Compressor"
        Me.lbl_Compressor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Age
        '
        Me.lbl_Age.Location = New System.Drawing.Point(135, 18)
        Me.lbl_Age.Name = "lbl_Age"
        Me.lbl_Age.Size = New System.Drawing.Size(46, 28)
        Me.lbl_Age.TabIndex = 5
        Me.lbl_Age.Text = "Age [years]"
        Me.lbl_Age.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Capacity
        '
        Me.lbl_Capacity.Location = New System.Drawing.Point(77, 18)
        Me.lbl_Capacity.Name = "lbl_Capacity"
        Me.lbl_Capacity.Size = New System.Drawing.Size(61, 28)
        Me.lbl_Capacity.TabIndex = 4
        Me.lbl_Capacity.Text = "Capacity [tons]"
        Me.lbl_Capacity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_FLE
        '
        Me.lbl_FLE.Location = New System.Drawing.Point(177, 18)
        Me.lbl_FLE.Name = "lbl_FLE"
        Me.lbl_FLE.Size = New System.Drawing.Size(57, 28)
        Me.lbl_FLE.TabIndex = 3
        Me.lbl_FLE.Text = "FLE [kW/ton]"
        Me.lbl_FLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fra_PumpOutput
        '
        Me.fra_PumpOutput.Controls.Add(Me.lbl_CW)
        Me.fra_PumpOutput.Controls.Add(Me.lbl_CHW)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CWMotorEff)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CHWMotorEff)
        Me.fra_PumpOutput.Controls.Add(Me.lbl_MotorEff)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CWPumpEff)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CHWPumpEff)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CWPumpMotorSize)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CHWPumpMotorSize)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CWVariable_YN)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CHWVariable_YN)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CWPumpFlow)
        Me.fra_PumpOutput.Controls.Add(Me.lbl_PumpEff)
        Me.fra_PumpOutput.Controls.Add(Me.txt_CHWPumpFlow)
        Me.fra_PumpOutput.Controls.Add(Me.Label12)
        Me.fra_PumpOutput.Controls.Add(Me.lbl_Flow)
        Me.fra_PumpOutput.Controls.Add(Me.lbl_Variable_YN)
        Me.fra_PumpOutput.Location = New System.Drawing.Point(254, 149)
        Me.fra_PumpOutput.Name = "fra_PumpOutput"
        Me.fra_PumpOutput.Size = New System.Drawing.Size(241, 146)
        Me.fra_PumpOutput.TabIndex = 9
        Me.fra_PumpOutput.TabStop = False
        Me.fra_PumpOutput.Text = "Pump Summary"
        '
        'lbl_CW
        '
        Me.lbl_CW.AutoSize = True
        Me.lbl_CW.Location = New System.Drawing.Point(191, 7)
        Me.lbl_CW.Name = "lbl_CW"
        Me.lbl_CW.Size = New System.Drawing.Size(25, 13)
        Me.lbl_CW.TabIndex = 20
        Me.lbl_CW.Text = "CW"
        '
        'lbl_CHW
        '
        Me.lbl_CHW.AutoSize = True
        Me.lbl_CHW.Location = New System.Drawing.Point(132, 7)
        Me.lbl_CHW.Name = "lbl_CHW"
        Me.lbl_CHW.Size = New System.Drawing.Size(33, 13)
        Me.lbl_CHW.TabIndex = 19
        Me.lbl_CHW.Text = "CHW"
        '
        'txt_CWMotorEff
        '
        Me.txt_CWMotorEff.BackColor = System.Drawing.Color.White
        Me.txt_CWMotorEff.Location = New System.Drawing.Point(180, 121)
        Me.txt_CWMotorEff.Name = "txt_CWMotorEff"
        Me.txt_CWMotorEff.ReadOnly = True
        Me.txt_CWMotorEff.Size = New System.Drawing.Size(54, 20)
        Me.txt_CWMotorEff.TabIndex = 18
        Me.txt_CWMotorEff.TabStop = False
        Me.txt_CWMotorEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWMotorEff
        '
        Me.txt_CHWMotorEff.BackColor = System.Drawing.Color.White
        Me.txt_CHWMotorEff.Location = New System.Drawing.Point(120, 120)
        Me.txt_CHWMotorEff.Name = "txt_CHWMotorEff"
        Me.txt_CHWMotorEff.ReadOnly = True
        Me.txt_CHWMotorEff.Size = New System.Drawing.Size(54, 20)
        Me.txt_CHWMotorEff.TabIndex = 17
        Me.txt_CHWMotorEff.TabStop = False
        Me.txt_CHWMotorEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_MotorEff
        '
        Me.lbl_MotorEff.AutoSize = True
        Me.lbl_MotorEff.Location = New System.Drawing.Point(6, 123)
        Me.lbl_MotorEff.Name = "lbl_MotorEff"
        Me.lbl_MotorEff.Size = New System.Drawing.Size(103, 13)
        Me.lbl_MotorEff.TabIndex = 16
        Me.lbl_MotorEff.Text = "Motor Efficiency [%]:"
        '
        'txt_CWPumpEff
        '
        Me.txt_CWPumpEff.BackColor = System.Drawing.Color.White
        Me.txt_CWPumpEff.Location = New System.Drawing.Point(180, 95)
        Me.txt_CWPumpEff.Name = "txt_CWPumpEff"
        Me.txt_CWPumpEff.ReadOnly = True
        Me.txt_CWPumpEff.Size = New System.Drawing.Size(54, 20)
        Me.txt_CWPumpEff.TabIndex = 15
        Me.txt_CWPumpEff.TabStop = False
        Me.txt_CWPumpEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWPumpEff
        '
        Me.txt_CHWPumpEff.BackColor = System.Drawing.Color.White
        Me.txt_CHWPumpEff.Location = New System.Drawing.Point(120, 94)
        Me.txt_CHWPumpEff.Name = "txt_CHWPumpEff"
        Me.txt_CHWPumpEff.ReadOnly = True
        Me.txt_CHWPumpEff.Size = New System.Drawing.Size(54, 20)
        Me.txt_CHWPumpEff.TabIndex = 14
        Me.txt_CHWPumpEff.TabStop = False
        Me.txt_CHWPumpEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWPumpMotorSize
        '
        Me.txt_CWPumpMotorSize.BackColor = System.Drawing.Color.White
        Me.txt_CWPumpMotorSize.Location = New System.Drawing.Point(180, 72)
        Me.txt_CWPumpMotorSize.Name = "txt_CWPumpMotorSize"
        Me.txt_CWPumpMotorSize.ReadOnly = True
        Me.txt_CWPumpMotorSize.Size = New System.Drawing.Size(54, 20)
        Me.txt_CWPumpMotorSize.TabIndex = 13
        Me.txt_CWPumpMotorSize.TabStop = False
        Me.txt_CWPumpMotorSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWPumpMotorSize
        '
        Me.txt_CHWPumpMotorSize.BackColor = System.Drawing.Color.White
        Me.txt_CHWPumpMotorSize.Location = New System.Drawing.Point(120, 72)
        Me.txt_CHWPumpMotorSize.Name = "txt_CHWPumpMotorSize"
        Me.txt_CHWPumpMotorSize.ReadOnly = True
        Me.txt_CHWPumpMotorSize.Size = New System.Drawing.Size(54, 20)
        Me.txt_CHWPumpMotorSize.TabIndex = 12
        Me.txt_CHWPumpMotorSize.TabStop = False
        Me.txt_CHWPumpMotorSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWVariable_YN
        '
        Me.txt_CWVariable_YN.BackColor = System.Drawing.Color.White
        Me.txt_CWVariable_YN.Location = New System.Drawing.Point(180, 20)
        Me.txt_CWVariable_YN.Name = "txt_CWVariable_YN"
        Me.txt_CWVariable_YN.ReadOnly = True
        Me.txt_CWVariable_YN.Size = New System.Drawing.Size(54, 20)
        Me.txt_CWVariable_YN.TabIndex = 11
        Me.txt_CWVariable_YN.TabStop = False
        Me.txt_CWVariable_YN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWVariable_YN
        '
        Me.txt_CHWVariable_YN.BackColor = System.Drawing.Color.White
        Me.txt_CHWVariable_YN.Location = New System.Drawing.Point(120, 20)
        Me.txt_CHWVariable_YN.Name = "txt_CHWVariable_YN"
        Me.txt_CHWVariable_YN.ReadOnly = True
        Me.txt_CHWVariable_YN.Size = New System.Drawing.Size(54, 20)
        Me.txt_CHWVariable_YN.TabIndex = 10
        Me.txt_CHWVariable_YN.TabStop = False
        Me.txt_CHWVariable_YN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWPumpFlow
        '
        Me.txt_CWPumpFlow.BackColor = System.Drawing.Color.White
        Me.txt_CWPumpFlow.Location = New System.Drawing.Point(180, 46)
        Me.txt_CWPumpFlow.Name = "txt_CWPumpFlow"
        Me.txt_CWPumpFlow.ReadOnly = True
        Me.txt_CWPumpFlow.Size = New System.Drawing.Size(54, 20)
        Me.txt_CWPumpFlow.TabIndex = 9
        Me.txt_CWPumpFlow.TabStop = False
        Me.txt_CWPumpFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_PumpEff
        '
        Me.lbl_PumpEff.AutoSize = True
        Me.lbl_PumpEff.Location = New System.Drawing.Point(7, 98)
        Me.lbl_PumpEff.Name = "lbl_PumpEff"
        Me.lbl_PumpEff.Size = New System.Drawing.Size(103, 13)
        Me.lbl_PumpEff.TabIndex = 7
        Me.lbl_PumpEff.Text = "Pump Efficiency [%]:"
        '
        'txt_CHWPumpFlow
        '
        Me.txt_CHWPumpFlow.BackColor = System.Drawing.Color.White
        Me.txt_CHWPumpFlow.Location = New System.Drawing.Point(120, 46)
        Me.txt_CHWPumpFlow.Name = "txt_CHWPumpFlow"
        Me.txt_CHWPumpFlow.ReadOnly = True
        Me.txt_CHWPumpFlow.Size = New System.Drawing.Size(54, 20)
        Me.txt_CHWPumpFlow.TabIndex = 5
        Me.txt_CHWPumpFlow.TabStop = False
        Me.txt_CHWPumpFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Motor Size (hp):"
        '
        'lbl_Flow
        '
        Me.lbl_Flow.AutoSize = True
        Me.lbl_Flow.Location = New System.Drawing.Point(7, 49)
        Me.lbl_Flow.Name = "lbl_Flow"
        Me.lbl_Flow.Size = New System.Drawing.Size(107, 13)
        Me.lbl_Flow.TabIndex = 1
        Me.lbl_Flow.Text = "Flow Rate [gpm/ton]:"
        '
        'lbl_Variable_YN
        '
        Me.lbl_Variable_YN.AutoSize = True
        Me.lbl_Variable_YN.Location = New System.Drawing.Point(6, 23)
        Me.lbl_Variable_YN.Name = "lbl_Variable_YN"
        Me.lbl_Variable_YN.Size = New System.Drawing.Size(79, 13)
        Me.lbl_Variable_YN.TabIndex = 0
        Me.lbl_Variable_YN.Text = "Variable Flow?:"
        '
        'fra_TowerOutput
        '
        Me.fra_TowerOutput.Controls.Add(Me.txt_TowerTonnage_Output)
        Me.fra_TowerOutput.Controls.Add(Me.Label16)
        Me.fra_TowerOutput.Controls.Add(Me.txt_TowerSizing_Output)
        Me.fra_TowerOutput.Controls.Add(Me.lbl_TowerSizing_Output)
        Me.fra_TowerOutput.Controls.Add(Me.txt_FanNum_Output)
        Me.fra_TowerOutput.Controls.Add(Me.txt_FanHP_Output)
        Me.fra_TowerOutput.Controls.Add(Me.txt_TowerNum_Output)
        Me.fra_TowerOutput.Controls.Add(Me.txt_TowerType_Output)
        Me.fra_TowerOutput.Controls.Add(Me.lbl_FanNum_Output)
        Me.fra_TowerOutput.Controls.Add(Me.lbl_FanHP_Output)
        Me.fra_TowerOutput.Controls.Add(Me.lbl_TowerNum_Output)
        Me.fra_TowerOutput.Controls.Add(Me.lbl_TowerType_Output)
        Me.fra_TowerOutput.Location = New System.Drawing.Point(7, 149)
        Me.fra_TowerOutput.Name = "fra_TowerOutput"
        Me.fra_TowerOutput.Size = New System.Drawing.Size(241, 124)
        Me.fra_TowerOutput.TabIndex = 8
        Me.fra_TowerOutput.TabStop = False
        Me.fra_TowerOutput.Text = "Tower Summary"
        '
        'txt_TowerTonnage_Output
        '
        Me.txt_TowerTonnage_Output.BackColor = System.Drawing.Color.White
        Me.txt_TowerTonnage_Output.Location = New System.Drawing.Point(177, 72)
        Me.txt_TowerTonnage_Output.Name = "txt_TowerTonnage_Output"
        Me.txt_TowerTonnage_Output.ReadOnly = True
        Me.txt_TowerTonnage_Output.Size = New System.Drawing.Size(58, 20)
        Me.txt_TowerTonnage_Output.TabIndex = 11
        Me.txt_TowerTonnage_Output.TabStop = False
        Me.txt_TowerTonnage_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(137, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Tons:"
        '
        'txt_TowerSizing_Output
        '
        Me.txt_TowerSizing_Output.BackColor = System.Drawing.Color.White
        Me.txt_TowerSizing_Output.Location = New System.Drawing.Point(149, 46)
        Me.txt_TowerSizing_Output.Name = "txt_TowerSizing_Output"
        Me.txt_TowerSizing_Output.ReadOnly = True
        Me.txt_TowerSizing_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_TowerSizing_Output.TabIndex = 9
        Me.txt_TowerSizing_Output.TabStop = False
        Me.txt_TowerSizing_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_TowerSizing_Output
        '
        Me.lbl_TowerSizing_Output.AutoSize = True
        Me.lbl_TowerSizing_Output.Location = New System.Drawing.Point(105, 49)
        Me.lbl_TowerSizing_Output.Name = "lbl_TowerSizing_Output"
        Me.lbl_TowerSizing_Output.Size = New System.Drawing.Size(38, 13)
        Me.lbl_TowerSizing_Output.TabIndex = 8
        Me.lbl_TowerSizing_Output.Text = "Sizing:"
        '
        'txt_FanNum_Output
        '
        Me.txt_FanNum_Output.BackColor = System.Drawing.Color.White
        Me.txt_FanNum_Output.Location = New System.Drawing.Point(149, 98)
        Me.txt_FanNum_Output.Name = "txt_FanNum_Output"
        Me.txt_FanNum_Output.ReadOnly = True
        Me.txt_FanNum_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_FanNum_Output.TabIndex = 7
        Me.txt_FanNum_Output.TabStop = False
        Me.txt_FanNum_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_FanHP_Output
        '
        Me.txt_FanHP_Output.BackColor = System.Drawing.Color.White
        Me.txt_FanHP_Output.Location = New System.Drawing.Point(89, 72)
        Me.txt_FanHP_Output.Name = "txt_FanHP_Output"
        Me.txt_FanHP_Output.ReadOnly = True
        Me.txt_FanHP_Output.Size = New System.Drawing.Size(42, 20)
        Me.txt_FanHP_Output.TabIndex = 6
        Me.txt_FanHP_Output.TabStop = False
        Me.txt_FanHP_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerNum_Output
        '
        Me.txt_TowerNum_Output.BackColor = System.Drawing.Color.White
        Me.txt_TowerNum_Output.Location = New System.Drawing.Point(65, 46)
        Me.txt_TowerNum_Output.Name = "txt_TowerNum_Output"
        Me.txt_TowerNum_Output.ReadOnly = True
        Me.txt_TowerNum_Output.Size = New System.Drawing.Size(27, 20)
        Me.txt_TowerNum_Output.TabIndex = 5
        Me.txt_TowerNum_Output.TabStop = False
        Me.txt_TowerNum_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerType_Output
        '
        Me.txt_TowerType_Output.BackColor = System.Drawing.Color.White
        Me.txt_TowerType_Output.Location = New System.Drawing.Point(46, 20)
        Me.txt_TowerType_Output.Name = "txt_TowerType_Output"
        Me.txt_TowerType_Output.ReadOnly = True
        Me.txt_TowerType_Output.Size = New System.Drawing.Size(189, 20)
        Me.txt_TowerType_Output.TabIndex = 4
        Me.txt_TowerType_Output.TabStop = False
        Me.txt_TowerType_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_FanNum_Output
        '
        Me.lbl_FanNum_Output.AutoSize = True
        Me.lbl_FanNum_Output.Location = New System.Drawing.Point(7, 101)
        Me.lbl_FanNum_Output.Name = "lbl_FanNum_Output"
        Me.lbl_FanNum_Output.Size = New System.Drawing.Size(135, 13)
        Me.lbl_FanNum_Output.TabIndex = 3
        Me.lbl_FanNum_Output.Text = "Number of Cells per Tower:"
        '
        'lbl_FanHP_Output
        '
        Me.lbl_FanHP_Output.AutoSize = True
        Me.lbl_FanHP_Output.Location = New System.Drawing.Point(7, 75)
        Me.lbl_FanHP_Output.Name = "lbl_FanHP_Output"
        Me.lbl_FanHP_Output.Size = New System.Drawing.Size(76, 13)
        Me.lbl_FanHP_Output.TabIndex = 2
        Me.lbl_FanHP_Output.Text = "Fan Motor HP:"
        '
        'lbl_TowerNum_Output
        '
        Me.lbl_TowerNum_Output.AutoSize = True
        Me.lbl_TowerNum_Output.Location = New System.Drawing.Point(7, 49)
        Me.lbl_TowerNum_Output.Name = "lbl_TowerNum_Output"
        Me.lbl_TowerNum_Output.Size = New System.Drawing.Size(52, 13)
        Me.lbl_TowerNum_Output.TabIndex = 1
        Me.lbl_TowerNum_Output.Text = "#Towers:"
        '
        'lbl_TowerType_Output
        '
        Me.lbl_TowerType_Output.AutoSize = True
        Me.lbl_TowerType_Output.Location = New System.Drawing.Point(6, 23)
        Me.lbl_TowerType_Output.Name = "lbl_TowerType_Output"
        Me.lbl_TowerType_Output.Size = New System.Drawing.Size(34, 13)
        Me.lbl_TowerType_Output.TabIndex = 0
        Me.lbl_TowerType_Output.Text = "Type:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lbl_OutputComment)
        Me.GroupBox5.Location = New System.Drawing.Point(500, 493)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(98, 89)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Comments"
        '
        'lbl_OutputComment
        '
        Me.lbl_OutputComment.Location = New System.Drawing.Point(6, 12)
        Me.lbl_OutputComment.Name = "lbl_OutputComment"
        Me.lbl_OutputComment.Size = New System.Drawing.Size(87, 74)
        Me.lbl_OutputComment.TabIndex = 0
        Me.lbl_OutputComment.Text = "Outtemp"
        '
        'fra_WaterCooledOutput
        '
        Me.fra_WaterCooledOutput.Controls.Add(Me.txt_Follow_Output)
        Me.fra_WaterCooledOutput.Controls.Add(Me.txt_CWT_Output)
        Me.fra_WaterCooledOutput.Controls.Add(Me.txt_CWT_YN_Output)
        Me.fra_WaterCooledOutput.Controls.Add(Me.lbl_Follow_Output)
        Me.fra_WaterCooledOutput.Controls.Add(Me.lbl_CWT_Output)
        Me.fra_WaterCooledOutput.Controls.Add(Me.lbl_CWT_YN_Output)
        Me.fra_WaterCooledOutput.Location = New System.Drawing.Point(254, 23)
        Me.fra_WaterCooledOutput.Name = "fra_WaterCooledOutput"
        Me.fra_WaterCooledOutput.Size = New System.Drawing.Size(241, 124)
        Me.fra_WaterCooledOutput.TabIndex = 8
        Me.fra_WaterCooledOutput.TabStop = False
        Me.fra_WaterCooledOutput.Text = "Water-Cooled Summary"
        '
        'txt_Follow_Output
        '
        Me.txt_Follow_Output.BackColor = System.Drawing.Color.White
        Me.txt_Follow_Output.Location = New System.Drawing.Point(149, 72)
        Me.txt_Follow_Output.Name = "txt_Follow_Output"
        Me.txt_Follow_Output.ReadOnly = True
        Me.txt_Follow_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_Follow_Output.TabIndex = 6
        Me.txt_Follow_Output.TabStop = False
        Me.txt_Follow_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWT_Output
        '
        Me.txt_CWT_Output.BackColor = System.Drawing.Color.White
        Me.txt_CWT_Output.Location = New System.Drawing.Point(149, 46)
        Me.txt_CWT_Output.Name = "txt_CWT_Output"
        Me.txt_CWT_Output.ReadOnly = True
        Me.txt_CWT_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_CWT_Output.TabIndex = 5
        Me.txt_CWT_Output.TabStop = False
        Me.txt_CWT_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWT_YN_Output
        '
        Me.txt_CWT_YN_Output.BackColor = System.Drawing.Color.White
        Me.txt_CWT_YN_Output.Location = New System.Drawing.Point(149, 20)
        Me.txt_CWT_YN_Output.Name = "txt_CWT_YN_Output"
        Me.txt_CWT_YN_Output.ReadOnly = True
        Me.txt_CWT_YN_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_CWT_YN_Output.TabIndex = 4
        Me.txt_CWT_YN_Output.TabStop = False
        Me.txt_CWT_YN_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Follow_Output
        '
        Me.lbl_Follow_Output.AutoSize = True
        Me.lbl_Follow_Output.Location = New System.Drawing.Point(7, 75)
        Me.lbl_Follow_Output.Name = "lbl_Follow_Output"
        Me.lbl_Follow_Output.Size = New System.Drawing.Size(106, 13)
        Me.lbl_Follow_Output.TabIndex = 2
        Me.lbl_Follow_Output.Text = "Following Difference:"
        '
        'lbl_CWT_Output
        '
        Me.lbl_CWT_Output.AutoSize = True
        Me.lbl_CWT_Output.Location = New System.Drawing.Point(7, 49)
        Me.lbl_CWT_Output.Name = "lbl_CWT_Output"
        Me.lbl_CWT_Output.Size = New System.Drawing.Size(122, 13)
        Me.lbl_CWT_Output.TabIndex = 1
        Me.lbl_CWT_Output.Text = "Constant CWT Setpoint:"
        '
        'lbl_CWT_YN_Output
        '
        Me.lbl_CWT_YN_Output.AutoSize = True
        Me.lbl_CWT_YN_Output.Location = New System.Drawing.Point(6, 23)
        Me.lbl_CWT_YN_Output.Name = "lbl_CWT_YN_Output"
        Me.lbl_CWT_YN_Output.Size = New System.Drawing.Size(86, 13)
        Me.lbl_CWT_YN_Output.TabIndex = 0
        Me.lbl_CWT_YN_Output.Text = "Constant CWT?:"
        '
        'fra_AirCooledOutput
        '
        Me.fra_AirCooledOutput.Controls.Add(Me.txt_AirFollow_Output)
        Me.fra_AirCooledOutput.Controls.Add(Me.lbl_AirFollow_Output)
        Me.fra_AirCooledOutput.Controls.Add(Me.txt_Indoor_Output)
        Me.fra_AirCooledOutput.Controls.Add(Me.txt_AC_Source_Output)
        Me.fra_AirCooledOutput.Controls.Add(Me.txt_OADT_Output)
        Me.fra_AirCooledOutput.Controls.Add(Me.lbl_Indoor_Output)
        Me.fra_AirCooledOutput.Controls.Add(Me.lbl_AC_Source_Output)
        Me.fra_AirCooledOutput.Controls.Add(Me.lbl_OADT_Output)
        Me.fra_AirCooledOutput.Location = New System.Drawing.Point(254, 23)
        Me.fra_AirCooledOutput.Name = "fra_AirCooledOutput"
        Me.fra_AirCooledOutput.Size = New System.Drawing.Size(245, 120)
        Me.fra_AirCooledOutput.TabIndex = 9
        Me.fra_AirCooledOutput.TabStop = False
        Me.fra_AirCooledOutput.Text = "Air-Cooled Summary"
        '
        'txt_AirFollow_Output
        '
        Me.txt_AirFollow_Output.BackColor = System.Drawing.Color.White
        Me.txt_AirFollow_Output.Location = New System.Drawing.Point(137, 98)
        Me.txt_AirFollow_Output.Name = "txt_AirFollow_Output"
        Me.txt_AirFollow_Output.ReadOnly = True
        Me.txt_AirFollow_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_AirFollow_Output.TabIndex = 8
        Me.txt_AirFollow_Output.TabStop = False
        Me.txt_AirFollow_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_AirFollow_Output
        '
        Me.lbl_AirFollow_Output.AutoSize = True
        Me.lbl_AirFollow_Output.Location = New System.Drawing.Point(7, 101)
        Me.lbl_AirFollow_Output.Name = "lbl_AirFollow_Output"
        Me.lbl_AirFollow_Output.Size = New System.Drawing.Size(106, 13)
        Me.lbl_AirFollow_Output.TabIndex = 7
        Me.lbl_AirFollow_Output.Text = "Following Difference:"
        '
        'txt_Indoor_Output
        '
        Me.txt_Indoor_Output.BackColor = System.Drawing.Color.White
        Me.txt_Indoor_Output.Location = New System.Drawing.Point(137, 72)
        Me.txt_Indoor_Output.Name = "txt_Indoor_Output"
        Me.txt_Indoor_Output.ReadOnly = True
        Me.txt_Indoor_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_Indoor_Output.TabIndex = 6
        Me.txt_Indoor_Output.TabStop = False
        Me.txt_Indoor_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AC_Source_Output
        '
        Me.txt_AC_Source_Output.BackColor = System.Drawing.Color.White
        Me.txt_AC_Source_Output.Location = New System.Drawing.Point(137, 46)
        Me.txt_AC_Source_Output.Name = "txt_AC_Source_Output"
        Me.txt_AC_Source_Output.ReadOnly = True
        Me.txt_AC_Source_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_AC_Source_Output.TabIndex = 5
        Me.txt_AC_Source_Output.TabStop = False
        Me.txt_AC_Source_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_OADT_Output
        '
        Me.txt_OADT_Output.BackColor = System.Drawing.Color.White
        Me.txt_OADT_Output.Location = New System.Drawing.Point(137, 20)
        Me.txt_OADT_Output.Name = "txt_OADT_Output"
        Me.txt_OADT_Output.ReadOnly = True
        Me.txt_OADT_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_OADT_Output.TabIndex = 4
        Me.txt_OADT_Output.TabStop = False
        Me.txt_OADT_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Indoor_Output
        '
        Me.lbl_Indoor_Output.AutoSize = True
        Me.lbl_Indoor_Output.Location = New System.Drawing.Point(7, 75)
        Me.lbl_Indoor_Output.Name = "lbl_Indoor_Output"
        Me.lbl_Indoor_Output.Size = New System.Drawing.Size(126, 13)
        Me.lbl_Indoor_Output.TabIndex = 2
        Me.lbl_Indoor_Output.Text = "Avg. Inside Temperature:"
        '
        'lbl_AC_Source_Output
        '
        Me.lbl_AC_Source_Output.AutoSize = True
        Me.lbl_AC_Source_Output.Location = New System.Drawing.Point(7, 49)
        Me.lbl_AC_Source_Output.Name = "lbl_AC_Source_Output"
        Me.lbl_AC_Source_Output.Size = New System.Drawing.Size(97, 13)
        Me.lbl_AC_Source_Output.TabIndex = 1
        Me.lbl_AC_Source_Output.Text = "Cooling Air Source:"
        '
        'lbl_OADT_Output
        '
        Me.lbl_OADT_Output.AutoSize = True
        Me.lbl_OADT_Output.Location = New System.Drawing.Point(6, 23)
        Me.lbl_OADT_Output.Name = "lbl_OADT_Output"
        Me.lbl_OADT_Output.Size = New System.Drawing.Size(40, 13)
        Me.lbl_OADT_Output.TabIndex = 0
        Me.lbl_OADT_Output.Text = "OADT:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.cmd_Exit)
        Me.GroupBox4.Controls.Add(Me.cmd_ShowSystemGraphic)
        Me.GroupBox4.Controls.Add(Me.Cmd_ToInputScreen)
        Me.GroupBox4.Controls.Add(Me.cmd_ProposedTowerSummary)
        Me.GroupBox4.Controls.Add(Me.cmd_ProposedPump)
        Me.GroupBox4.Controls.Add(Me.cmd_ProposedChillerSummary)
        Me.GroupBox4.Location = New System.Drawing.Point(500, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(98, 468)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(37, 436)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Location = New System.Drawing.Point(6, 410)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(86, 24)
        Me.cmd_Exit.TabIndex = 24
        Me.cmd_Exit.Text = "Exit Program"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_ShowSystemGraphic
        '
        Me.cmd_ShowSystemGraphic.Location = New System.Drawing.Point(6, 366)
        Me.cmd_ShowSystemGraphic.Name = "cmd_ShowSystemGraphic"
        Me.cmd_ShowSystemGraphic.Size = New System.Drawing.Size(86, 38)
        Me.cmd_ShowSystemGraphic.TabIndex = 23
        Me.cmd_ShowSystemGraphic.Text = "Show System Graphic"
        Me.cmd_ShowSystemGraphic.UseVisualStyleBackColor = True
        '
        'Cmd_ToInputScreen
        '
        Me.Cmd_ToInputScreen.Location = New System.Drawing.Point(6, 178)
        Me.Cmd_ToInputScreen.Name = "Cmd_ToInputScreen"
        Me.Cmd_ToInputScreen.Size = New System.Drawing.Size(86, 38)
        Me.Cmd_ToInputScreen.TabIndex = 22
        Me.Cmd_ToInputScreen.Text = "Return to New Input Screen"
        Me.Cmd_ToInputScreen.UseVisualStyleBackColor = True
        '
        'cmd_ProposedTowerSummary
        '
        Me.cmd_ProposedTowerSummary.Location = New System.Drawing.Point(6, 68)
        Me.cmd_ProposedTowerSummary.Name = "cmd_ProposedTowerSummary"
        Me.cmd_ProposedTowerSummary.Size = New System.Drawing.Size(86, 50)
        Me.cmd_ProposedTowerSummary.TabIndex = 20
        Me.cmd_ProposedTowerSummary.Text = "Go To Proposed Tower Details Screen"
        Me.cmd_ProposedTowerSummary.UseVisualStyleBackColor = True
        '
        'cmd_ProposedPump
        '
        Me.cmd_ProposedPump.Location = New System.Drawing.Point(6, 124)
        Me.cmd_ProposedPump.Name = "cmd_ProposedPump"
        Me.cmd_ProposedPump.Size = New System.Drawing.Size(86, 48)
        Me.cmd_ProposedPump.TabIndex = 21
        Me.cmd_ProposedPump.Text = "Go To Proposed Pump Details Screen"
        Me.cmd_ProposedPump.UseVisualStyleBackColor = True
        '
        'cmd_ProposedChillerSummary
        '
        Me.cmd_ProposedChillerSummary.Location = New System.Drawing.Point(6, 13)
        Me.cmd_ProposedChillerSummary.Name = "cmd_ProposedChillerSummary"
        Me.cmd_ProposedChillerSummary.Size = New System.Drawing.Size(86, 49)
        Me.cmd_ProposedChillerSummary.TabIndex = 19
        Me.cmd_ProposedChillerSummary.Text = "Go To Proposed Chiller Details Screen"
        Me.cmd_ProposedChillerSummary.UseVisualStyleBackColor = True
        '
        'fra_BasicsOutput
        '
        Me.fra_BasicsOutput.Controls.Add(Me.txt_CoolType_Output)
        Me.fra_BasicsOutput.Controls.Add(Me.txt_Location_Output)
        Me.fra_BasicsOutput.Controls.Add(Me.txt_CHWT_Output)
        Me.fra_BasicsOutput.Controls.Add(Me.txt_NC_Output)
        Me.fra_BasicsOutput.Controls.Add(Me.lbl_CoolType_Output)
        Me.fra_BasicsOutput.Controls.Add(Me.lbl_Location_Output)
        Me.fra_BasicsOutput.Controls.Add(Me.lbl_CHWT_Output)
        Me.fra_BasicsOutput.Controls.Add(Me.lbl_NC_Output)
        Me.fra_BasicsOutput.Location = New System.Drawing.Point(7, 19)
        Me.fra_BasicsOutput.Name = "fra_BasicsOutput"
        Me.fra_BasicsOutput.Size = New System.Drawing.Size(241, 124)
        Me.fra_BasicsOutput.TabIndex = 1
        Me.fra_BasicsOutput.TabStop = False
        Me.fra_BasicsOutput.Text = "Basic System Summary"
        '
        'txt_CoolType_Output
        '
        Me.txt_CoolType_Output.BackColor = System.Drawing.Color.White
        Me.txt_CoolType_Output.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_CoolType_Output.Location = New System.Drawing.Point(149, 98)
        Me.txt_CoolType_Output.Name = "txt_CoolType_Output"
        Me.txt_CoolType_Output.ReadOnly = True
        Me.txt_CoolType_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_CoolType_Output.TabIndex = 7
        Me.txt_CoolType_Output.TabStop = False
        Me.txt_CoolType_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Location_Output
        '
        Me.txt_Location_Output.BackColor = System.Drawing.Color.White
        Me.txt_Location_Output.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Location_Output.Location = New System.Drawing.Point(149, 72)
        Me.txt_Location_Output.Name = "txt_Location_Output"
        Me.txt_Location_Output.ReadOnly = True
        Me.txt_Location_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_Location_Output.TabIndex = 6
        Me.txt_Location_Output.TabStop = False
        Me.txt_Location_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWT_Output
        '
        Me.txt_CHWT_Output.BackColor = System.Drawing.Color.White
        Me.txt_CHWT_Output.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_CHWT_Output.Location = New System.Drawing.Point(149, 46)
        Me.txt_CHWT_Output.Name = "txt_CHWT_Output"
        Me.txt_CHWT_Output.ReadOnly = True
        Me.txt_CHWT_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_CHWT_Output.TabIndex = 5
        Me.txt_CHWT_Output.TabStop = False
        Me.txt_CHWT_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_NC_Output
        '
        Me.txt_NC_Output.BackColor = System.Drawing.Color.White
        Me.txt_NC_Output.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_NC_Output.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_NC_Output.Location = New System.Drawing.Point(149, 20)
        Me.txt_NC_Output.Name = "txt_NC_Output"
        Me.txt_NC_Output.ReadOnly = True
        Me.txt_NC_Output.Size = New System.Drawing.Size(86, 20)
        Me.txt_NC_Output.TabIndex = 4
        Me.txt_NC_Output.TabStop = False
        Me.txt_NC_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_CoolType_Output
        '
        Me.lbl_CoolType_Output.AutoSize = True
        Me.lbl_CoolType_Output.Location = New System.Drawing.Point(7, 101)
        Me.lbl_CoolType_Output.Name = "lbl_CoolType_Output"
        Me.lbl_CoolType_Output.Size = New System.Drawing.Size(138, 13)
        Me.lbl_CoolType_Output.TabIndex = 3
        Me.lbl_CoolType_Output.Text = "Condenser Cooling Method:"
        '
        'lbl_Location_Output
        '
        Me.lbl_Location_Output.AutoSize = True
        Me.lbl_Location_Output.Location = New System.Drawing.Point(7, 75)
        Me.lbl_Location_Output.Name = "lbl_Location_Output"
        Me.lbl_Location_Output.Size = New System.Drawing.Size(109, 13)
        Me.lbl_Location_Output.TabIndex = 2
        Me.lbl_Location_Output.Text = "Geographic Location:"
        '
        'lbl_CHWT_Output
        '
        Me.lbl_CHWT_Output.AutoSize = True
        Me.lbl_CHWT_Output.Location = New System.Drawing.Point(7, 49)
        Me.lbl_CHWT_Output.Name = "lbl_CHWT_Output"
        Me.lbl_CHWT_Output.Size = New System.Drawing.Size(85, 13)
        Me.lbl_CHWT_Output.TabIndex = 1
        Me.lbl_CHWT_Output.Text = "CHWT Setpoint:"
        '
        'lbl_NC_Output
        '
        Me.lbl_NC_Output.AutoSize = True
        Me.lbl_NC_Output.Location = New System.Drawing.Point(6, 23)
        Me.lbl_NC_Output.Name = "lbl_NC_Output"
        Me.lbl_NC_Output.Size = New System.Drawing.Size(95, 13)
        Me.lbl_NC_Output.TabIndex = 0
        Me.lbl_NC_Output.Text = "Number of Chillers:"
        '
        'frm_OutputNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(617, 595)
        Me.ControlBox = False
        Me.Controls.Add(Me.fra_Proposed)
        Me.Name = "frm_OutputNew"
        Me.Text = "New Output Screen"
        Me.fra_Proposed.ResumeLayout(False)
        Me.fra_ProposedEnergy.ResumeLayout(False)
        Me.fra_ProposedEnergy.PerformLayout()
        Me.fra_ProposedChillerOutput.ResumeLayout(False)
        Me.fra_Chiller4.ResumeLayout(False)
        Me.fra_Chiller4.PerformLayout()
        Me.fra_Chiller3.ResumeLayout(False)
        Me.fra_Chiller3.PerformLayout()
        Me.fra_Chiller2.ResumeLayout(False)
        Me.fra_Chiller2.PerformLayout()
        Me.fra_Chiller1.ResumeLayout(False)
        Me.fra_Chiller1.PerformLayout()
        Me.fra_Chiller0.ResumeLayout(False)
        Me.fra_Chiller0.PerformLayout()
        Me.fra_PumpOutput.ResumeLayout(False)
        Me.fra_PumpOutput.PerformLayout()
        Me.fra_TowerOutput.ResumeLayout(False)
        Me.fra_TowerOutput.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.fra_WaterCooledOutput.ResumeLayout(False)
        Me.fra_WaterCooledOutput.PerformLayout()
        Me.fra_AirCooledOutput.ResumeLayout(False)
        Me.fra_AirCooledOutput.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_BasicsOutput.ResumeLayout(False)
        Me.fra_BasicsOutput.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fra_Proposed As System.Windows.Forms.GroupBox
    Friend WithEvents fra_ProposedEnergy As System.Windows.Forms.GroupBox
    Friend WithEvents txt_MMBtuTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_CostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_EnergyTotal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_TotalConsumption As System.Windows.Forms.Label
    Friend WithEvents lbl_TotalMMBtu As System.Windows.Forms.Label
    Friend WithEvents lbl_TotalkWh As System.Windows.Forms.Label
    Friend WithEvents txt_PumpCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_PumpEnergyTotal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PumpConsumption As System.Windows.Forms.Label
    Friend WithEvents lbl_PumpkWh As System.Windows.Forms.Label
    Friend WithEvents txt_TowerCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerkWhTotal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_TowerConsumption As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerkWh As System.Windows.Forms.Label
    Friend WithEvents txt_ChillerMMBtuCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_ChillerMMBtuTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_ChillerkWhCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_ChillerkWhTotal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_ChillerConsumption As System.Windows.Forms.Label
    Friend WithEvents lbl_ChillerMMBtu As System.Windows.Forms.Label
    Friend WithEvents lbl_ChillerkWh As System.Windows.Forms.Label
    Friend WithEvents fra_ProposedChillerOutput As System.Windows.Forms.GroupBox
    Friend WithEvents fra_Chiller4 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_FLE4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Age4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Capacity4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Compressor4 As System.Windows.Forms.TextBox
    Friend WithEvents fra_Chiller3 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_FLE3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Age3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Capacity3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Compressor3 As System.Windows.Forms.TextBox
    Friend WithEvents fra_Chiller2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_FLE2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Age2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Capacity2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Compressor2 As System.Windows.Forms.TextBox
    Friend WithEvents fra_Chiller1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_FLE1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Age1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Capacity1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Compressor1 As System.Windows.Forms.TextBox
    Friend WithEvents fra_Chiller0 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_FLE0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Age0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Capacity0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Compressor0 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Compressor As System.Windows.Forms.Label
    Friend WithEvents lbl_Age As System.Windows.Forms.Label
    Friend WithEvents lbl_Capacity As System.Windows.Forms.Label
    Friend WithEvents lbl_FLE As System.Windows.Forms.Label
    Friend WithEvents fra_PumpOutput As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_CW As System.Windows.Forms.Label
    Friend WithEvents lbl_CHW As System.Windows.Forms.Label
    Friend WithEvents txt_CWMotorEff As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWMotorEff As System.Windows.Forms.TextBox
    Friend WithEvents lbl_MotorEff As System.Windows.Forms.Label
    Friend WithEvents txt_CWPumpEff As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWPumpEff As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWPumpMotorSize As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWPumpMotorSize As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWVariable_YN As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWVariable_YN As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWPumpFlow As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PumpEff As System.Windows.Forms.Label
    Friend WithEvents txt_CHWPumpFlow As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_Flow As System.Windows.Forms.Label
    Friend WithEvents lbl_Variable_YN As System.Windows.Forms.Label
    Friend WithEvents fra_TowerOutput As System.Windows.Forms.GroupBox
    Friend WithEvents txt_TowerTonnage_Output As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_TowerSizing_Output As System.Windows.Forms.TextBox
    Friend WithEvents lbl_TowerSizing_Output As System.Windows.Forms.Label
    Friend WithEvents txt_FanNum_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_FanHP_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerNum_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerType_Output As System.Windows.Forms.TextBox
    Friend WithEvents lbl_FanNum_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_FanHP_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerNum_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerType_Output As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_OutputComment As System.Windows.Forms.Label
    Friend WithEvents fra_WaterCooledOutput As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Follow_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWT_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWT_YN_Output As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Follow_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_CWT_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_CWT_YN_Output As System.Windows.Forms.Label
    Friend WithEvents fra_AirCooledOutput As System.Windows.Forms.GroupBox
    Friend WithEvents txt_AirFollow_Output As System.Windows.Forms.TextBox
    Friend WithEvents lbl_AirFollow_Output As System.Windows.Forms.Label
    Friend WithEvents txt_Indoor_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_AC_Source_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_OADT_Output As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Indoor_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_AC_Source_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_OADT_Output As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_ShowSystemGraphic As System.Windows.Forms.Button
    Friend WithEvents Cmd_ToInputScreen As System.Windows.Forms.Button
    Friend WithEvents cmd_ProposedTowerSummary As System.Windows.Forms.Button
    Friend WithEvents cmd_ProposedPump As System.Windows.Forms.Button
    Friend WithEvents cmd_ProposedChillerSummary As System.Windows.Forms.Button
    Friend WithEvents fra_BasicsOutput As System.Windows.Forms.GroupBox
    Friend WithEvents txt_CoolType_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_Location_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWT_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_NC_Output As System.Windows.Forms.TextBox
    Friend WithEvents lbl_CoolType_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_Location_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_CHWT_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_NC_Output As System.Windows.Forms.Label
End Class
