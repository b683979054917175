<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ProposedPump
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ProposedPump))
        Me.fra_CHWPumpSummary = New System.Windows.Forms.GroupBox()
        Me.txt_CHWMotorEff = New System.Windows.Forms.TextBox()
        Me.txt_CHWPumpEFF = New System.Windows.Forms.TextBox()
        Me.txt_CHWPumpMotorSize = New System.Windows.Forms.TextBox()
        Me.txt_CHWFlow = New System.Windows.Forms.TextBox()
        Me.txt_CHWVariable_YN = New System.Windows.Forms.TextBox()
        Me.lbl_MotorEff0 = New System.Windows.Forms.Label()
        Me.lbl_PumpEff0 = New System.Windows.Forms.Label()
        Me.lbl_CHWPumpMototSize0 = New System.Windows.Forms.Label()
        Me.lbl_Flow0 = New System.Windows.Forms.Label()
        Me.lbl_Variable_YN0 = New System.Windows.Forms.Label()
        Me.fra_CWPumpSummary = New System.Windows.Forms.GroupBox()
        Me.txt_CWMotorEff = New System.Windows.Forms.TextBox()
        Me.txt_CWPumpEff = New System.Windows.Forms.TextBox()
        Me.txt_CWPumpMotorSize = New System.Windows.Forms.TextBox()
        Me.txt_CWFlow = New System.Windows.Forms.TextBox()
        Me.txt_CWVariable_YN = New System.Windows.Forms.TextBox()
        Me.lbl_MotorEff1 = New System.Windows.Forms.Label()
        Me.lbl_PumpEff1 = New System.Windows.Forms.Label()
        Me.lbl_CWPumpMotorSize2 = New System.Windows.Forms.Label()
        Me.lbl_Flow1 = New System.Windows.Forms.Label()
        Me.lbl_Variable_YN1 = New System.Windows.Forms.Label()
        Me.fra_CHWPump = New System.Windows.Forms.GroupBox()
        Me.lbl_CHWVariable = New System.Windows.Forms.Label()
        Me.lbl_CHWConstant = New System.Windows.Forms.Label()
        Me.lbl_Chiller05 = New System.Windows.Forms.Label()
        Me.txt_EnergyTotal0 = New System.Windows.Forms.TextBox()
        Me.txt_Energy04 = New System.Windows.Forms.TextBox()
        Me.txt_Energy03 = New System.Windows.Forms.TextBox()
        Me.txt_Energy02 = New System.Windows.Forms.TextBox()
        Me.txt_Energy01 = New System.Windows.Forms.TextBox()
        Me.txt_Energy00 = New System.Windows.Forms.TextBox()
        Me.txt_EnergyTotal1 = New System.Windows.Forms.TextBox()
        Me.txt_Energy09 = New System.Windows.Forms.TextBox()
        Me.txt_Energy08 = New System.Windows.Forms.TextBox()
        Me.txt_Energy07 = New System.Windows.Forms.TextBox()
        Me.txt_Energy06 = New System.Windows.Forms.TextBox()
        Me.txt_Energy05 = New System.Windows.Forms.TextBox()
        Me.lbl_Chiller04 = New System.Windows.Forms.Label()
        Me.lbl_Chiller03 = New System.Windows.Forms.Label()
        Me.lbl_Chiller02 = New System.Windows.Forms.Label()
        Me.lbl_Chiller01 = New System.Windows.Forms.Label()
        Me.lbl_Chiller00 = New System.Windows.Forms.Label()
        Me.fra_CWPump = New System.Windows.Forms.GroupBox()
        Me.lbl_CWVariable = New System.Windows.Forms.Label()
        Me.lbl_CWConstant = New System.Windows.Forms.Label()
        Me.lbl_Chiller11 = New System.Windows.Forms.Label()
        Me.txt_EnergyTotal2 = New System.Windows.Forms.TextBox()
        Me.txt_Energy14 = New System.Windows.Forms.TextBox()
        Me.txt_Energy13 = New System.Windows.Forms.TextBox()
        Me.txt_Energy12 = New System.Windows.Forms.TextBox()
        Me.txt_Energy11 = New System.Windows.Forms.TextBox()
        Me.txt_Energy10 = New System.Windows.Forms.TextBox()
        Me.txt_EnergyTotal3 = New System.Windows.Forms.TextBox()
        Me.txt_Energy19 = New System.Windows.Forms.TextBox()
        Me.txt_Energy18 = New System.Windows.Forms.TextBox()
        Me.txt_Energy17 = New System.Windows.Forms.TextBox()
        Me.txt_Energy16 = New System.Windows.Forms.TextBox()
        Me.txt_Energy15 = New System.Windows.Forms.TextBox()
        Me.lbl_Chiller10 = New System.Windows.Forms.Label()
        Me.lbl_Chiller09 = New System.Windows.Forms.Label()
        Me.lbl_Chiller08 = New System.Windows.Forms.Label()
        Me.lbl_Chiller07 = New System.Windows.Forms.Label()
        Me.lbl_Chiller06 = New System.Windows.Forms.Label()
        Me.cmd_Return = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fra_CHWPumpSummary.SuspendLayout()
        Me.fra_CWPumpSummary.SuspendLayout()
        Me.fra_CHWPump.SuspendLayout()
        Me.fra_CWPump.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fra_CHWPumpSummary
        '
        Me.fra_CHWPumpSummary.Controls.Add(Me.txt_CHWMotorEff)
        Me.fra_CHWPumpSummary.Controls.Add(Me.txt_CHWPumpEFF)
        Me.fra_CHWPumpSummary.Controls.Add(Me.txt_CHWPumpMotorSize)
        Me.fra_CHWPumpSummary.Controls.Add(Me.txt_CHWFlow)
        Me.fra_CHWPumpSummary.Controls.Add(Me.txt_CHWVariable_YN)
        Me.fra_CHWPumpSummary.Controls.Add(Me.lbl_MotorEff0)
        Me.fra_CHWPumpSummary.Controls.Add(Me.lbl_PumpEff0)
        Me.fra_CHWPumpSummary.Controls.Add(Me.lbl_CHWPumpMototSize0)
        Me.fra_CHWPumpSummary.Controls.Add(Me.lbl_Flow0)
        Me.fra_CHWPumpSummary.Controls.Add(Me.lbl_Variable_YN0)
        Me.fra_CHWPumpSummary.Location = New System.Drawing.Point(10, 32)
        Me.fra_CHWPumpSummary.Name = "fra_CHWPumpSummary"
        Me.fra_CHWPumpSummary.Size = New System.Drawing.Size(229, 175)
        Me.fra_CHWPumpSummary.TabIndex = 0
        Me.fra_CHWPumpSummary.TabStop = False
        Me.fra_CHWPumpSummary.Text = "Chilled Water Pump Summary"
        '
        'txt_CHWMotorEff
        '
        Me.txt_CHWMotorEff.BackColor = System.Drawing.Color.White
        Me.txt_CHWMotorEff.Location = New System.Drawing.Point(129, 135)
        Me.txt_CHWMotorEff.Name = "txt_CHWMotorEff"
        Me.txt_CHWMotorEff.ReadOnly = True
        Me.txt_CHWMotorEff.Size = New System.Drawing.Size(81, 20)
        Me.txt_CHWMotorEff.TabIndex = 4
        Me.txt_CHWMotorEff.TabStop = False
        Me.txt_CHWMotorEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWPumpEFF
        '
        Me.txt_CHWPumpEFF.BackColor = System.Drawing.Color.White
        Me.txt_CHWPumpEFF.Location = New System.Drawing.Point(129, 107)
        Me.txt_CHWPumpEFF.Name = "txt_CHWPumpEFF"
        Me.txt_CHWPumpEFF.ReadOnly = True
        Me.txt_CHWPumpEFF.Size = New System.Drawing.Size(81, 20)
        Me.txt_CHWPumpEFF.TabIndex = 3
        Me.txt_CHWPumpEFF.TabStop = False
        Me.txt_CHWPumpEFF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWPumpMotorSize
        '
        Me.txt_CHWPumpMotorSize.BackColor = System.Drawing.Color.White
        Me.txt_CHWPumpMotorSize.Location = New System.Drawing.Point(129, 79)
        Me.txt_CHWPumpMotorSize.Name = "txt_CHWPumpMotorSize"
        Me.txt_CHWPumpMotorSize.ReadOnly = True
        Me.txt_CHWPumpMotorSize.Size = New System.Drawing.Size(81, 20)
        Me.txt_CHWPumpMotorSize.TabIndex = 2
        Me.txt_CHWPumpMotorSize.TabStop = False
        Me.txt_CHWPumpMotorSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWFlow
        '
        Me.txt_CHWFlow.BackColor = System.Drawing.Color.White
        Me.txt_CHWFlow.Location = New System.Drawing.Point(129, 51)
        Me.txt_CHWFlow.Name = "txt_CHWFlow"
        Me.txt_CHWFlow.ReadOnly = True
        Me.txt_CHWFlow.Size = New System.Drawing.Size(81, 20)
        Me.txt_CHWFlow.TabIndex = 1
        Me.txt_CHWFlow.TabStop = False
        Me.txt_CHWFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWVariable_YN
        '
        Me.txt_CHWVariable_YN.BackColor = System.Drawing.Color.White
        Me.txt_CHWVariable_YN.Location = New System.Drawing.Point(129, 23)
        Me.txt_CHWVariable_YN.Name = "txt_CHWVariable_YN"
        Me.txt_CHWVariable_YN.ReadOnly = True
        Me.txt_CHWVariable_YN.Size = New System.Drawing.Size(81, 20)
        Me.txt_CHWVariable_YN.TabIndex = 0
        Me.txt_CHWVariable_YN.TabStop = False
        Me.txt_CHWVariable_YN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_MotorEff0
        '
        Me.lbl_MotorEff0.AutoSize = True
        Me.lbl_MotorEff0.Location = New System.Drawing.Point(6, 138)
        Me.lbl_MotorEff0.Name = "lbl_MotorEff0"
        Me.lbl_MotorEff0.Size = New System.Drawing.Size(103, 13)
        Me.lbl_MotorEff0.TabIndex = 1
        Me.lbl_MotorEff0.Text = "Motor Efficiency [%]:"
        '
        'lbl_PumpEff0
        '
        Me.lbl_PumpEff0.AutoSize = True
        Me.lbl_PumpEff0.Location = New System.Drawing.Point(6, 111)
        Me.lbl_PumpEff0.Name = "lbl_PumpEff0"
        Me.lbl_PumpEff0.Size = New System.Drawing.Size(103, 13)
        Me.lbl_PumpEff0.TabIndex = 2
        Me.lbl_PumpEff0.Text = "Pump Efficiency [%]:"
        '
        'lbl_CHWPumpMototSize0
        '
        Me.lbl_CHWPumpMototSize0.AutoSize = True
        Me.lbl_CHWPumpMototSize0.Location = New System.Drawing.Point(6, 84)
        Me.lbl_CHWPumpMototSize0.Name = "lbl_CHWPumpMototSize0"
        Me.lbl_CHWPumpMototSize0.Size = New System.Drawing.Size(81, 13)
        Me.lbl_CHWPumpMototSize0.TabIndex = 2
        Me.lbl_CHWPumpMototSize0.Text = "Motor Size (hp):"
        '
        'lbl_Flow0
        '
        Me.lbl_Flow0.AutoSize = True
        Me.lbl_Flow0.Location = New System.Drawing.Point(6, 57)
        Me.lbl_Flow0.Name = "lbl_Flow0"
        Me.lbl_Flow0.Size = New System.Drawing.Size(107, 13)
        Me.lbl_Flow0.TabIndex = 1
        Me.lbl_Flow0.Text = "Flow Rate [gpm/ton]:"
        '
        'lbl_Variable_YN0
        '
        Me.lbl_Variable_YN0.AutoSize = True
        Me.lbl_Variable_YN0.Location = New System.Drawing.Point(6, 30)
        Me.lbl_Variable_YN0.Name = "lbl_Variable_YN0"
        Me.lbl_Variable_YN0.Size = New System.Drawing.Size(79, 13)
        Me.lbl_Variable_YN0.TabIndex = 0
        Me.lbl_Variable_YN0.Text = "Variable Flow?:"
        Me.lbl_Variable_YN0.UseMnemonic = False
        '
        'fra_CWPumpSummary
        '
        Me.fra_CWPumpSummary.Controls.Add(Me.txt_CWMotorEff)
        Me.fra_CWPumpSummary.Controls.Add(Me.txt_CWPumpEff)
        Me.fra_CWPumpSummary.Controls.Add(Me.txt_CWPumpMotorSize)
        Me.fra_CWPumpSummary.Controls.Add(Me.txt_CWFlow)
        Me.fra_CWPumpSummary.Controls.Add(Me.txt_CWVariable_YN)
        Me.fra_CWPumpSummary.Controls.Add(Me.lbl_MotorEff1)
        Me.fra_CWPumpSummary.Controls.Add(Me.lbl_PumpEff1)
        Me.fra_CWPumpSummary.Controls.Add(Me.lbl_CWPumpMotorSize2)
        Me.fra_CWPumpSummary.Controls.Add(Me.lbl_Flow1)
        Me.fra_CWPumpSummary.Controls.Add(Me.lbl_Variable_YN1)
        Me.fra_CWPumpSummary.Location = New System.Drawing.Point(245, 32)
        Me.fra_CWPumpSummary.Name = "fra_CWPumpSummary"
        Me.fra_CWPumpSummary.Size = New System.Drawing.Size(229, 175)
        Me.fra_CWPumpSummary.TabIndex = 1
        Me.fra_CWPumpSummary.TabStop = False
        Me.fra_CWPumpSummary.Text = "Condenser Water Pump Summary"
        '
        'txt_CWMotorEff
        '
        Me.txt_CWMotorEff.BackColor = System.Drawing.Color.White
        Me.txt_CWMotorEff.Location = New System.Drawing.Point(129, 135)
        Me.txt_CWMotorEff.Name = "txt_CWMotorEff"
        Me.txt_CWMotorEff.ReadOnly = True
        Me.txt_CWMotorEff.Size = New System.Drawing.Size(81, 20)
        Me.txt_CWMotorEff.TabIndex = 4
        Me.txt_CWMotorEff.TabStop = False
        Me.txt_CWMotorEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWPumpEff
        '
        Me.txt_CWPumpEff.BackColor = System.Drawing.Color.White
        Me.txt_CWPumpEff.Location = New System.Drawing.Point(129, 107)
        Me.txt_CWPumpEff.Name = "txt_CWPumpEff"
        Me.txt_CWPumpEff.ReadOnly = True
        Me.txt_CWPumpEff.Size = New System.Drawing.Size(81, 20)
        Me.txt_CWPumpEff.TabIndex = 3
        Me.txt_CWPumpEff.TabStop = False
        Me.txt_CWPumpEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWPumpMotorSize
        '
        Me.txt_CWPumpMotorSize.BackColor = System.Drawing.Color.White
        Me.txt_CWPumpMotorSize.Location = New System.Drawing.Point(129, 79)
        Me.txt_CWPumpMotorSize.Name = "txt_CWPumpMotorSize"
        Me.txt_CWPumpMotorSize.ReadOnly = True
        Me.txt_CWPumpMotorSize.Size = New System.Drawing.Size(81, 20)
        Me.txt_CWPumpMotorSize.TabIndex = 2
        Me.txt_CWPumpMotorSize.TabStop = False
        Me.txt_CWPumpMotorSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWFlow
        '
        Me.txt_CWFlow.BackColor = System.Drawing.Color.White
        Me.txt_CWFlow.Location = New System.Drawing.Point(129, 51)
        Me.txt_CWFlow.Name = "txt_CWFlow"
        Me.txt_CWFlow.ReadOnly = True
        Me.txt_CWFlow.Size = New System.Drawing.Size(81, 20)
        Me.txt_CWFlow.TabIndex = 1
        Me.txt_CWFlow.TabStop = False
        Me.txt_CWFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWVariable_YN
        '
        Me.txt_CWVariable_YN.BackColor = System.Drawing.Color.White
        Me.txt_CWVariable_YN.Location = New System.Drawing.Point(129, 23)
        Me.txt_CWVariable_YN.Name = "txt_CWVariable_YN"
        Me.txt_CWVariable_YN.ReadOnly = True
        Me.txt_CWVariable_YN.Size = New System.Drawing.Size(81, 20)
        Me.txt_CWVariable_YN.TabIndex = 0
        Me.txt_CWVariable_YN.TabStop = False
        Me.txt_CWVariable_YN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_MotorEff1
        '
        Me.lbl_MotorEff1.AutoSize = True
        Me.lbl_MotorEff1.Location = New System.Drawing.Point(6, 138)
        Me.lbl_MotorEff1.Name = "lbl_MotorEff1"
        Me.lbl_MotorEff1.Size = New System.Drawing.Size(103, 13)
        Me.lbl_MotorEff1.TabIndex = 1
        Me.lbl_MotorEff1.Text = "Motor Efficiency [%]:"
        '
        'lbl_PumpEff1
        '
        Me.lbl_PumpEff1.AutoSize = True
        Me.lbl_PumpEff1.Location = New System.Drawing.Point(6, 111)
        Me.lbl_PumpEff1.Name = "lbl_PumpEff1"
        Me.lbl_PumpEff1.Size = New System.Drawing.Size(103, 13)
        Me.lbl_PumpEff1.TabIndex = 2
        Me.lbl_PumpEff1.Text = "Pump Efficiency [%]:"
        '
        'lbl_CWPumpMotorSize2
        '
        Me.lbl_CWPumpMotorSize2.AutoSize = True
        Me.lbl_CWPumpMotorSize2.Location = New System.Drawing.Point(6, 84)
        Me.lbl_CWPumpMotorSize2.Name = "lbl_CWPumpMotorSize2"
        Me.lbl_CWPumpMotorSize2.Size = New System.Drawing.Size(81, 13)
        Me.lbl_CWPumpMotorSize2.TabIndex = 2
        Me.lbl_CWPumpMotorSize2.Text = "Motor Size (hp):"
        '
        'lbl_Flow1
        '
        Me.lbl_Flow1.AutoSize = True
        Me.lbl_Flow1.Location = New System.Drawing.Point(6, 57)
        Me.lbl_Flow1.Name = "lbl_Flow1"
        Me.lbl_Flow1.Size = New System.Drawing.Size(107, 13)
        Me.lbl_Flow1.TabIndex = 1
        Me.lbl_Flow1.Text = "Flow Rate [gpm/ton]:"
        '
        'lbl_Variable_YN1
        '
        Me.lbl_Variable_YN1.AutoSize = True
        Me.lbl_Variable_YN1.Location = New System.Drawing.Point(6, 30)
        Me.lbl_Variable_YN1.Name = "lbl_Variable_YN1"
        Me.lbl_Variable_YN1.Size = New System.Drawing.Size(79, 13)
        Me.lbl_Variable_YN1.TabIndex = 0
        Me.lbl_Variable_YN1.Text = "Variable Flow?:"
        Me.lbl_Variable_YN1.UseMnemonic = False
        '
        'fra_CHWPump
        '
        Me.fra_CHWPump.Controls.Add(Me.lbl_CHWVariable)
        Me.fra_CHWPump.Controls.Add(Me.lbl_CHWConstant)
        Me.fra_CHWPump.Controls.Add(Me.lbl_Chiller05)
        Me.fra_CHWPump.Controls.Add(Me.txt_EnergyTotal0)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy04)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy03)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy02)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy01)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy00)
        Me.fra_CHWPump.Controls.Add(Me.txt_EnergyTotal1)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy09)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy08)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy07)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy06)
        Me.fra_CHWPump.Controls.Add(Me.txt_Energy05)
        Me.fra_CHWPump.Controls.Add(Me.lbl_Chiller04)
        Me.fra_CHWPump.Controls.Add(Me.lbl_Chiller03)
        Me.fra_CHWPump.Controls.Add(Me.lbl_Chiller02)
        Me.fra_CHWPump.Controls.Add(Me.lbl_Chiller01)
        Me.fra_CHWPump.Controls.Add(Me.lbl_Chiller00)
        Me.fra_CHWPump.Location = New System.Drawing.Point(12, 213)
        Me.fra_CHWPump.Name = "fra_CHWPump"
        Me.fra_CHWPump.Size = New System.Drawing.Size(229, 208)
        Me.fra_CHWPump.TabIndex = 2
        Me.fra_CHWPump.TabStop = False
        Me.fra_CHWPump.Text = "Chilled Water Pumping Energy [kWh]"
        '
        'lbl_CHWVariable
        '
        Me.lbl_CHWVariable.AutoSize = True
        Me.lbl_CHWVariable.Location = New System.Drawing.Point(142, 23)
        Me.lbl_CHWVariable.Name = "lbl_CHWVariable"
        Me.lbl_CHWVariable.Size = New System.Drawing.Size(70, 13)
        Me.lbl_CHWVariable.TabIndex = 17
        Me.lbl_CHWVariable.Text = "Variable Flow"
        '
        'lbl_CHWConstant
        '
        Me.lbl_CHWConstant.AutoSize = True
        Me.lbl_CHWConstant.Location = New System.Drawing.Point(55, 23)
        Me.lbl_CHWConstant.Name = "lbl_CHWConstant"
        Me.lbl_CHWConstant.Size = New System.Drawing.Size(74, 13)
        Me.lbl_CHWConstant.TabIndex = 16
        Me.lbl_CHWConstant.Text = "Constant Flow"
        '
        'lbl_Chiller05
        '
        Me.lbl_Chiller05.AutoSize = True
        Me.lbl_Chiller05.Location = New System.Drawing.Point(6, 180)
        Me.lbl_Chiller05.Name = "lbl_Chiller05"
        Me.lbl_Chiller05.Size = New System.Drawing.Size(34, 13)
        Me.lbl_Chiller05.TabIndex = 15
        Me.lbl_Chiller05.Text = "Total:"
        '
        'txt_EnergyTotal0
        '
        Me.txt_EnergyTotal0.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal0.Location = New System.Drawing.Point(58, 177)
        Me.txt_EnergyTotal0.Name = "txt_EnergyTotal0"
        Me.txt_EnergyTotal0.ReadOnly = True
        Me.txt_EnergyTotal0.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal0.TabIndex = 5
        Me.txt_EnergyTotal0.TabStop = False
        Me.txt_EnergyTotal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy04
        '
        Me.txt_Energy04.BackColor = System.Drawing.Color.White
        Me.txt_Energy04.Location = New System.Drawing.Point(58, 151)
        Me.txt_Energy04.Name = "txt_Energy04"
        Me.txt_Energy04.ReadOnly = True
        Me.txt_Energy04.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy04.TabIndex = 4
        Me.txt_Energy04.TabStop = False
        Me.txt_Energy04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy03
        '
        Me.txt_Energy03.BackColor = System.Drawing.Color.White
        Me.txt_Energy03.Location = New System.Drawing.Point(58, 123)
        Me.txt_Energy03.Name = "txt_Energy03"
        Me.txt_Energy03.ReadOnly = True
        Me.txt_Energy03.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy03.TabIndex = 3
        Me.txt_Energy03.TabStop = False
        Me.txt_Energy03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy02
        '
        Me.txt_Energy02.BackColor = System.Drawing.Color.White
        Me.txt_Energy02.Location = New System.Drawing.Point(58, 95)
        Me.txt_Energy02.Name = "txt_Energy02"
        Me.txt_Energy02.ReadOnly = True
        Me.txt_Energy02.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy02.TabIndex = 2
        Me.txt_Energy02.TabStop = False
        Me.txt_Energy02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy01
        '
        Me.txt_Energy01.BackColor = System.Drawing.Color.White
        Me.txt_Energy01.Location = New System.Drawing.Point(58, 67)
        Me.txt_Energy01.Name = "txt_Energy01"
        Me.txt_Energy01.ReadOnly = True
        Me.txt_Energy01.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy01.TabIndex = 1
        Me.txt_Energy01.TabStop = False
        Me.txt_Energy01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy00
        '
        Me.txt_Energy00.BackColor = System.Drawing.Color.White
        Me.txt_Energy00.Location = New System.Drawing.Point(58, 39)
        Me.txt_Energy00.Name = "txt_Energy00"
        Me.txt_Energy00.ReadOnly = True
        Me.txt_Energy00.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy00.TabIndex = 0
        Me.txt_Energy00.TabStop = False
        Me.txt_Energy00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_EnergyTotal1
        '
        Me.txt_EnergyTotal1.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal1.Location = New System.Drawing.Point(145, 177)
        Me.txt_EnergyTotal1.Name = "txt_EnergyTotal1"
        Me.txt_EnergyTotal1.ReadOnly = True
        Me.txt_EnergyTotal1.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal1.TabIndex = 11
        Me.txt_EnergyTotal1.TabStop = False
        Me.txt_EnergyTotal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy09
        '
        Me.txt_Energy09.BackColor = System.Drawing.Color.White
        Me.txt_Energy09.Location = New System.Drawing.Point(145, 151)
        Me.txt_Energy09.Name = "txt_Energy09"
        Me.txt_Energy09.ReadOnly = True
        Me.txt_Energy09.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy09.TabIndex = 10
        Me.txt_Energy09.TabStop = False
        Me.txt_Energy09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy08
        '
        Me.txt_Energy08.BackColor = System.Drawing.Color.White
        Me.txt_Energy08.Location = New System.Drawing.Point(145, 123)
        Me.txt_Energy08.Name = "txt_Energy08"
        Me.txt_Energy08.ReadOnly = True
        Me.txt_Energy08.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy08.TabIndex = 9
        Me.txt_Energy08.TabStop = False
        Me.txt_Energy08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy07
        '
        Me.txt_Energy07.BackColor = System.Drawing.Color.White
        Me.txt_Energy07.Location = New System.Drawing.Point(145, 95)
        Me.txt_Energy07.Name = "txt_Energy07"
        Me.txt_Energy07.ReadOnly = True
        Me.txt_Energy07.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy07.TabIndex = 8
        Me.txt_Energy07.TabStop = False
        Me.txt_Energy07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy06
        '
        Me.txt_Energy06.BackColor = System.Drawing.Color.White
        Me.txt_Energy06.Location = New System.Drawing.Point(145, 67)
        Me.txt_Energy06.Name = "txt_Energy06"
        Me.txt_Energy06.ReadOnly = True
        Me.txt_Energy06.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy06.TabIndex = 7
        Me.txt_Energy06.TabStop = False
        Me.txt_Energy06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy05
        '
        Me.txt_Energy05.BackColor = System.Drawing.Color.White
        Me.txt_Energy05.Location = New System.Drawing.Point(145, 39)
        Me.txt_Energy05.Name = "txt_Energy05"
        Me.txt_Energy05.ReadOnly = True
        Me.txt_Energy05.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy05.TabIndex = 6
        Me.txt_Energy05.TabStop = False
        Me.txt_Energy05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Chiller04
        '
        Me.lbl_Chiller04.AutoSize = True
        Me.lbl_Chiller04.Location = New System.Drawing.Point(5, 154)
        Me.lbl_Chiller04.Name = "lbl_Chiller04"
        Me.lbl_Chiller04.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller04.TabIndex = 1
        Me.lbl_Chiller04.Text = "Chiller 5:"
        '
        'lbl_Chiller03
        '
        Me.lbl_Chiller03.AutoSize = True
        Me.lbl_Chiller03.Location = New System.Drawing.Point(5, 127)
        Me.lbl_Chiller03.Name = "lbl_Chiller03"
        Me.lbl_Chiller03.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller03.TabIndex = 2
        Me.lbl_Chiller03.Text = "Chiller 4:"
        '
        'lbl_Chiller02
        '
        Me.lbl_Chiller02.AutoSize = True
        Me.lbl_Chiller02.Location = New System.Drawing.Point(5, 100)
        Me.lbl_Chiller02.Name = "lbl_Chiller02"
        Me.lbl_Chiller02.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller02.TabIndex = 2
        Me.lbl_Chiller02.Text = "Chiller 3:"
        '
        'lbl_Chiller01
        '
        Me.lbl_Chiller01.AutoSize = True
        Me.lbl_Chiller01.Location = New System.Drawing.Point(5, 73)
        Me.lbl_Chiller01.Name = "lbl_Chiller01"
        Me.lbl_Chiller01.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller01.TabIndex = 1
        Me.lbl_Chiller01.Text = "Chiller 2:"
        '
        'lbl_Chiller00
        '
        Me.lbl_Chiller00.AutoSize = True
        Me.lbl_Chiller00.Location = New System.Drawing.Point(5, 46)
        Me.lbl_Chiller00.Name = "lbl_Chiller00"
        Me.lbl_Chiller00.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller00.TabIndex = 0
        Me.lbl_Chiller00.Text = "Chiller 1:"
        Me.lbl_Chiller00.UseMnemonic = False
        '
        'fra_CWPump
        '
        Me.fra_CWPump.Controls.Add(Me.lbl_CWVariable)
        Me.fra_CWPump.Controls.Add(Me.lbl_CWConstant)
        Me.fra_CWPump.Controls.Add(Me.lbl_Chiller11)
        Me.fra_CWPump.Controls.Add(Me.txt_EnergyTotal2)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy14)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy13)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy12)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy11)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy10)
        Me.fra_CWPump.Controls.Add(Me.txt_EnergyTotal3)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy19)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy18)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy17)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy16)
        Me.fra_CWPump.Controls.Add(Me.txt_Energy15)
        Me.fra_CWPump.Controls.Add(Me.lbl_Chiller10)
        Me.fra_CWPump.Controls.Add(Me.lbl_Chiller09)
        Me.fra_CWPump.Controls.Add(Me.lbl_Chiller08)
        Me.fra_CWPump.Controls.Add(Me.lbl_Chiller07)
        Me.fra_CWPump.Controls.Add(Me.lbl_Chiller06)
        Me.fra_CWPump.Location = New System.Drawing.Point(247, 213)
        Me.fra_CWPump.Name = "fra_CWPump"
        Me.fra_CWPump.Size = New System.Drawing.Size(229, 208)
        Me.fra_CWPump.TabIndex = 3
        Me.fra_CWPump.TabStop = False
        Me.fra_CWPump.Text = "Condenser Water Pumping Energy [kWh]"
        '
        'lbl_CWVariable
        '
        Me.lbl_CWVariable.AutoSize = True
        Me.lbl_CWVariable.Location = New System.Drawing.Point(142, 23)
        Me.lbl_CWVariable.Name = "lbl_CWVariable"
        Me.lbl_CWVariable.Size = New System.Drawing.Size(70, 13)
        Me.lbl_CWVariable.TabIndex = 17
        Me.lbl_CWVariable.Text = "Variable Flow"
        '
        'lbl_CWConstant
        '
        Me.lbl_CWConstant.AutoSize = True
        Me.lbl_CWConstant.Location = New System.Drawing.Point(55, 23)
        Me.lbl_CWConstant.Name = "lbl_CWConstant"
        Me.lbl_CWConstant.Size = New System.Drawing.Size(74, 13)
        Me.lbl_CWConstant.TabIndex = 16
        Me.lbl_CWConstant.Text = "Constant Flow"
        '
        'lbl_Chiller11
        '
        Me.lbl_Chiller11.AutoSize = True
        Me.lbl_Chiller11.Location = New System.Drawing.Point(6, 180)
        Me.lbl_Chiller11.Name = "lbl_Chiller11"
        Me.lbl_Chiller11.Size = New System.Drawing.Size(34, 13)
        Me.lbl_Chiller11.TabIndex = 15
        Me.lbl_Chiller11.Text = "Total:"
        '
        'txt_EnergyTotal2
        '
        Me.txt_EnergyTotal2.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal2.Location = New System.Drawing.Point(58, 177)
        Me.txt_EnergyTotal2.Name = "txt_EnergyTotal2"
        Me.txt_EnergyTotal2.ReadOnly = True
        Me.txt_EnergyTotal2.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal2.TabIndex = 5
        Me.txt_EnergyTotal2.TabStop = False
        Me.txt_EnergyTotal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy14
        '
        Me.txt_Energy14.BackColor = System.Drawing.Color.White
        Me.txt_Energy14.Location = New System.Drawing.Point(58, 151)
        Me.txt_Energy14.Name = "txt_Energy14"
        Me.txt_Energy14.ReadOnly = True
        Me.txt_Energy14.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy14.TabIndex = 4
        Me.txt_Energy14.TabStop = False
        Me.txt_Energy14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy13
        '
        Me.txt_Energy13.BackColor = System.Drawing.Color.White
        Me.txt_Energy13.Location = New System.Drawing.Point(58, 123)
        Me.txt_Energy13.Name = "txt_Energy13"
        Me.txt_Energy13.ReadOnly = True
        Me.txt_Energy13.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy13.TabIndex = 3
        Me.txt_Energy13.TabStop = False
        Me.txt_Energy13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy12
        '
        Me.txt_Energy12.BackColor = System.Drawing.Color.White
        Me.txt_Energy12.Location = New System.Drawing.Point(58, 95)
        Me.txt_Energy12.Name = "txt_Energy12"
        Me.txt_Energy12.ReadOnly = True
        Me.txt_Energy12.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy12.TabIndex = 2
        Me.txt_Energy12.TabStop = False
        Me.txt_Energy12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy11
        '
        Me.txt_Energy11.BackColor = System.Drawing.Color.White
        Me.txt_Energy11.Location = New System.Drawing.Point(58, 67)
        Me.txt_Energy11.Name = "txt_Energy11"
        Me.txt_Energy11.ReadOnly = True
        Me.txt_Energy11.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy11.TabIndex = 1
        Me.txt_Energy11.TabStop = False
        Me.txt_Energy11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy10
        '
        Me.txt_Energy10.BackColor = System.Drawing.Color.White
        Me.txt_Energy10.Location = New System.Drawing.Point(58, 39)
        Me.txt_Energy10.Name = "txt_Energy10"
        Me.txt_Energy10.ReadOnly = True
        Me.txt_Energy10.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy10.TabIndex = 0
        Me.txt_Energy10.TabStop = False
        Me.txt_Energy10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_EnergyTotal3
        '
        Me.txt_EnergyTotal3.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal3.Location = New System.Drawing.Point(145, 177)
        Me.txt_EnergyTotal3.Name = "txt_EnergyTotal3"
        Me.txt_EnergyTotal3.ReadOnly = True
        Me.txt_EnergyTotal3.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal3.TabIndex = 11
        Me.txt_EnergyTotal3.TabStop = False
        Me.txt_EnergyTotal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy19
        '
        Me.txt_Energy19.BackColor = System.Drawing.Color.White
        Me.txt_Energy19.Location = New System.Drawing.Point(145, 151)
        Me.txt_Energy19.Name = "txt_Energy19"
        Me.txt_Energy19.ReadOnly = True
        Me.txt_Energy19.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy19.TabIndex = 10
        Me.txt_Energy19.TabStop = False
        Me.txt_Energy19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy18
        '
        Me.txt_Energy18.BackColor = System.Drawing.Color.White
        Me.txt_Energy18.Location = New System.Drawing.Point(145, 123)
        Me.txt_Energy18.Name = "txt_Energy18"
        Me.txt_Energy18.ReadOnly = True
        Me.txt_Energy18.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy18.TabIndex = 9
        Me.txt_Energy18.TabStop = False
        Me.txt_Energy18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy17
        '
        Me.txt_Energy17.BackColor = System.Drawing.Color.White
        Me.txt_Energy17.Location = New System.Drawing.Point(145, 95)
        Me.txt_Energy17.Name = "txt_Energy17"
        Me.txt_Energy17.ReadOnly = True
        Me.txt_Energy17.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy17.TabIndex = 8
        Me.txt_Energy17.TabStop = False
        Me.txt_Energy17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy16
        '
        Me.txt_Energy16.BackColor = System.Drawing.Color.White
        Me.txt_Energy16.Location = New System.Drawing.Point(145, 67)
        Me.txt_Energy16.Name = "txt_Energy16"
        Me.txt_Energy16.ReadOnly = True
        Me.txt_Energy16.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy16.TabIndex = 7
        Me.txt_Energy16.TabStop = False
        Me.txt_Energy16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy15
        '
        Me.txt_Energy15.BackColor = System.Drawing.Color.White
        Me.txt_Energy15.Location = New System.Drawing.Point(145, 39)
        Me.txt_Energy15.Name = "txt_Energy15"
        Me.txt_Energy15.ReadOnly = True
        Me.txt_Energy15.Size = New System.Drawing.Size(66, 20)
        Me.txt_Energy15.TabIndex = 6
        Me.txt_Energy15.TabStop = False
        Me.txt_Energy15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Chiller10
        '
        Me.lbl_Chiller10.AutoSize = True
        Me.lbl_Chiller10.Location = New System.Drawing.Point(5, 154)
        Me.lbl_Chiller10.Name = "lbl_Chiller10"
        Me.lbl_Chiller10.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller10.TabIndex = 1
        Me.lbl_Chiller10.Text = "Chiller 5:"
        '
        'lbl_Chiller09
        '
        Me.lbl_Chiller09.AutoSize = True
        Me.lbl_Chiller09.Location = New System.Drawing.Point(5, 127)
        Me.lbl_Chiller09.Name = "lbl_Chiller09"
        Me.lbl_Chiller09.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller09.TabIndex = 2
        Me.lbl_Chiller09.Text = "Chiller 4:"
        '
        'lbl_Chiller08
        '
        Me.lbl_Chiller08.AutoSize = True
        Me.lbl_Chiller08.Location = New System.Drawing.Point(5, 100)
        Me.lbl_Chiller08.Name = "lbl_Chiller08"
        Me.lbl_Chiller08.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller08.TabIndex = 2
        Me.lbl_Chiller08.Text = "Chiller 3:"
        '
        'lbl_Chiller07
        '
        Me.lbl_Chiller07.AutoSize = True
        Me.lbl_Chiller07.Location = New System.Drawing.Point(5, 73)
        Me.lbl_Chiller07.Name = "lbl_Chiller07"
        Me.lbl_Chiller07.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller07.TabIndex = 1
        Me.lbl_Chiller07.Text = "Chiller 2:"
        '
        'lbl_Chiller06
        '
        Me.lbl_Chiller06.AutoSize = True
        Me.lbl_Chiller06.Location = New System.Drawing.Point(5, 46)
        Me.lbl_Chiller06.Name = "lbl_Chiller06"
        Me.lbl_Chiller06.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Chiller06.TabIndex = 0
        Me.lbl_Chiller06.Text = "Chiller 1:"
        Me.lbl_Chiller06.UseMnemonic = False
        '
        'cmd_Return
        '
        Me.cmd_Return.Location = New System.Drawing.Point(389, 423)
        Me.cmd_Return.Name = "cmd_Return"
        Me.cmd_Return.Size = New System.Drawing.Size(85, 39)
        Me.cmd_Return.TabIndex = 4
        Me.cmd_Return.Text = "Return to Output Screen"
        Me.cmd_Return.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(451, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'frm_ProposedPump
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(486, 474)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmd_Return)
        Me.Controls.Add(Me.fra_CWPump)
        Me.Controls.Add(Me.fra_CHWPump)
        Me.Controls.Add(Me.fra_CWPumpSummary)
        Me.Controls.Add(Me.fra_CHWPumpSummary)
        Me.Name = "frm_ProposedPump"
        Me.Text = "Proposed Pump Details Screen"
        Me.fra_CHWPumpSummary.ResumeLayout(False)
        Me.fra_CHWPumpSummary.PerformLayout()
        Me.fra_CWPumpSummary.ResumeLayout(False)
        Me.fra_CWPumpSummary.PerformLayout()
        Me.fra_CHWPump.ResumeLayout(False)
        Me.fra_CHWPump.PerformLayout()
        Me.fra_CWPump.ResumeLayout(False)
        Me.fra_CWPump.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fra_CHWPumpSummary As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_PumpEff0 As System.Windows.Forms.Label
    Friend WithEvents lbl_CHWPumpMototSize0 As System.Windows.Forms.Label
    Friend WithEvents lbl_Flow0 As System.Windows.Forms.Label
    Friend WithEvents lbl_Variable_YN0 As System.Windows.Forms.Label
    Friend WithEvents lbl_MotorEff0 As System.Windows.Forms.Label
    Friend WithEvents txt_CHWMotorEff As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWPumpEFF As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWPumpMotorSize As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWFlow As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWVariable_YN As System.Windows.Forms.TextBox
    Friend WithEvents fra_CWPumpSummary As System.Windows.Forms.GroupBox
    Friend WithEvents txt_CWMotorEff As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWPumpEff As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWPumpMotorSize As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWFlow As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWVariable_YN As System.Windows.Forms.TextBox
    Friend WithEvents lbl_MotorEff1 As System.Windows.Forms.Label
    Friend WithEvents lbl_PumpEff1 As System.Windows.Forms.Label
    Friend WithEvents lbl_CWPumpMotorSize2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Flow1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Variable_YN1 As System.Windows.Forms.Label
    Friend WithEvents fra_CHWPump As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_CHWVariable As System.Windows.Forms.Label
    Friend WithEvents lbl_CHWConstant As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller05 As System.Windows.Forms.Label
    Friend WithEvents txt_EnergyTotal0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy00 As System.Windows.Forms.TextBox
    Friend WithEvents txt_EnergyTotal1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy09 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy08 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy05 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Chiller04 As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller03 As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller02 As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller01 As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller00 As System.Windows.Forms.Label
    Friend WithEvents fra_CWPump As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_CWVariable As System.Windows.Forms.Label
    Friend WithEvents lbl_CWConstant As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller11 As System.Windows.Forms.Label
    Friend WithEvents txt_EnergyTotal2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_EnergyTotal3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy15 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Chiller10 As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller09 As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller08 As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller07 As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller06 As System.Windows.Forms.Label
    Friend WithEvents cmd_Return As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
