<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ProposedTower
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ProposedTower))
        Me.fra_TowerData = New System.Windows.Forms.GroupBox()
        Me.lbl_TowerHoursNotMet = New System.Windows.Forms.Label()
        Me.lbl_TowerTonnage = New System.Windows.Forms.Label()
        Me.lbl_FanHP_Output = New System.Windows.Forms.Label()
        Me.lbl_TowerSizing = New System.Windows.Forms.Label()
        Me.lbl_TowerNum_Output = New System.Windows.Forms.Label()
        Me.lbl_FanNum_Output = New System.Windows.Forms.Label()
        Me.lbl_TowerType_Output = New System.Windows.Forms.Label()
        Me.txt_LastCounter = New System.Windows.Forms.TextBox()
        Me.txt_TowerTonnage_Output = New System.Windows.Forms.TextBox()
        Me.txt_FanHP_Output = New System.Windows.Forms.TextBox()
        Me.txt_TowerSizing_Output = New System.Windows.Forms.TextBox()
        Me.txt_FanNum_Output = New System.Windows.Forms.TextBox()
        Me.txt_TowerNum_Output = New System.Windows.Forms.TextBox()
        Me.txt_TowerType_Output = New System.Windows.Forms.TextBox()
        Me.fra_Tower = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_WBBin3 = New System.Windows.Forms.Label()
        Me.lbl_WBBin2 = New System.Windows.Forms.Label()
        Me.lbl_WBBin5 = New System.Windows.Forms.Label()
        Me.lbl_WBBin4 = New System.Windows.Forms.Label()
        Me.lbl_WBBin1 = New System.Windows.Forms.Label()
        Me.lbl_WBBin0 = New System.Windows.Forms.Label()
        Me.lbl_Bin = New System.Windows.Forms.Label()
        Me.lbl_Energy = New System.Windows.Forms.Label()
        Me.lbl_Hours = New System.Windows.Forms.Label()
        Me.txt_EnergyTotal = New System.Windows.Forms.TextBox()
        Me.txt_HoursTotal = New System.Windows.Forms.TextBox()
        Me.txt_Energy5 = New System.Windows.Forms.TextBox()
        Me.txt_Hours5 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0 = New System.Windows.Forms.TextBox()
        Me.cmd_Return = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fra_TowerData.SuspendLayout()
        Me.fra_Tower.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fra_TowerData
        '
        Me.fra_TowerData.Controls.Add(Me.lbl_TowerHoursNotMet)
        Me.fra_TowerData.Controls.Add(Me.lbl_TowerTonnage)
        Me.fra_TowerData.Controls.Add(Me.lbl_FanHP_Output)
        Me.fra_TowerData.Controls.Add(Me.lbl_TowerSizing)
        Me.fra_TowerData.Controls.Add(Me.lbl_TowerNum_Output)
        Me.fra_TowerData.Controls.Add(Me.lbl_FanNum_Output)
        Me.fra_TowerData.Controls.Add(Me.lbl_TowerType_Output)
        Me.fra_TowerData.Controls.Add(Me.txt_LastCounter)
        Me.fra_TowerData.Controls.Add(Me.txt_TowerTonnage_Output)
        Me.fra_TowerData.Controls.Add(Me.txt_FanHP_Output)
        Me.fra_TowerData.Controls.Add(Me.txt_TowerSizing_Output)
        Me.fra_TowerData.Controls.Add(Me.txt_FanNum_Output)
        Me.fra_TowerData.Controls.Add(Me.txt_TowerNum_Output)
        Me.fra_TowerData.Controls.Add(Me.txt_TowerType_Output)
        Me.fra_TowerData.Location = New System.Drawing.Point(226, 12)
        Me.fra_TowerData.Name = "fra_TowerData"
        Me.fra_TowerData.Size = New System.Drawing.Size(273, 208)
        Me.fra_TowerData.TabIndex = 0
        Me.fra_TowerData.TabStop = False
        Me.fra_TowerData.Text = "Tower Summary"
        '
        'lbl_TowerHoursNotMet
        '
        Me.lbl_TowerHoursNotMet.AutoSize = True
        Me.lbl_TowerHoursNotMet.Location = New System.Drawing.Point(6, 181)
        Me.lbl_TowerHoursNotMet.Name = "lbl_TowerHoursNotMet"
        Me.lbl_TowerHoursNotMet.Size = New System.Drawing.Size(166, 13)
        Me.lbl_TowerHoursNotMet.TabIndex = 13
        Me.lbl_TowerHoursNotMet.Text = "Fan CWT Setpoint Not Achieved:"
        '
        'lbl_TowerTonnage
        '
        Me.lbl_TowerTonnage.AutoSize = True
        Me.lbl_TowerTonnage.Location = New System.Drawing.Point(6, 131)
        Me.lbl_TowerTonnage.Name = "lbl_TowerTonnage"
        Me.lbl_TowerTonnage.Size = New System.Drawing.Size(67, 13)
        Me.lbl_TowerTonnage.TabIndex = 12
        Me.lbl_TowerTonnage.Text = "Tower Tons:"
        '
        'lbl_FanHP_Output
        '
        Me.lbl_FanHP_Output.AutoSize = True
        Me.lbl_FanHP_Output.Location = New System.Drawing.Point(6, 156)
        Me.lbl_FanHP_Output.Name = "lbl_FanHP_Output"
        Me.lbl_FanHP_Output.Size = New System.Drawing.Size(102, 13)
        Me.lbl_FanHP_Output.TabIndex = 11
        Me.lbl_FanHP_Output.Text = "Fan Motor Size (hp):"
        '
        'lbl_TowerSizing
        '
        Me.lbl_TowerSizing.AutoSize = True
        Me.lbl_TowerSizing.Location = New System.Drawing.Point(6, 106)
        Me.lbl_TowerSizing.Name = "lbl_TowerSizing"
        Me.lbl_TowerSizing.Size = New System.Drawing.Size(83, 13)
        Me.lbl_TowerSizing.TabIndex = 10
        Me.lbl_TowerSizing.Text = "Tower Sized by:"
        '
        'lbl_TowerNum_Output
        '
        Me.lbl_TowerNum_Output.AutoSize = True
        Me.lbl_TowerNum_Output.Location = New System.Drawing.Point(6, 56)
        Me.lbl_TowerNum_Output.Name = "lbl_TowerNum_Output"
        Me.lbl_TowerNum_Output.Size = New System.Drawing.Size(97, 13)
        Me.lbl_TowerNum_Output.TabIndex = 9
        Me.lbl_TowerNum_Output.Text = "Number of Towers:"
        '
        'lbl_FanNum_Output
        '
        Me.lbl_FanNum_Output.AutoSize = True
        Me.lbl_FanNum_Output.Location = New System.Drawing.Point(6, 81)
        Me.lbl_FanNum_Output.Name = "lbl_FanNum_Output"
        Me.lbl_FanNum_Output.Size = New System.Drawing.Size(135, 13)
        Me.lbl_FanNum_Output.TabIndex = 8
        Me.lbl_FanNum_Output.Text = "Number of Cells per Tower:"
        '
        'lbl_TowerType_Output
        '
        Me.lbl_TowerType_Output.AutoSize = True
        Me.lbl_TowerType_Output.Location = New System.Drawing.Point(6, 30)
        Me.lbl_TowerType_Output.Name = "lbl_TowerType_Output"
        Me.lbl_TowerType_Output.Size = New System.Drawing.Size(79, 13)
        Me.lbl_TowerType_Output.TabIndex = 7
        Me.lbl_TowerType_Output.Text = "Tyoe of Tower:"
        '
        'txt_LastCounter
        '
        Me.txt_LastCounter.BackColor = System.Drawing.Color.White
        Me.txt_LastCounter.Location = New System.Drawing.Point(174, 174)
        Me.txt_LastCounter.Name = "txt_LastCounter"
        Me.txt_LastCounter.ReadOnly = True
        Me.txt_LastCounter.Size = New System.Drawing.Size(87, 20)
        Me.txt_LastCounter.TabIndex = 6
        Me.txt_LastCounter.TabStop = False
        Me.txt_LastCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerTonnage_Output
        '
        Me.txt_TowerTonnage_Output.BackColor = System.Drawing.Color.White
        Me.txt_TowerTonnage_Output.Location = New System.Drawing.Point(173, 124)
        Me.txt_TowerTonnage_Output.Name = "txt_TowerTonnage_Output"
        Me.txt_TowerTonnage_Output.ReadOnly = True
        Me.txt_TowerTonnage_Output.Size = New System.Drawing.Size(88, 20)
        Me.txt_TowerTonnage_Output.TabIndex = 4
        Me.txt_TowerTonnage_Output.TabStop = False
        Me.txt_TowerTonnage_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_FanHP_Output
        '
        Me.txt_FanHP_Output.BackColor = System.Drawing.Color.White
        Me.txt_FanHP_Output.Location = New System.Drawing.Point(174, 149)
        Me.txt_FanHP_Output.Name = "txt_FanHP_Output"
        Me.txt_FanHP_Output.ReadOnly = True
        Me.txt_FanHP_Output.Size = New System.Drawing.Size(87, 20)
        Me.txt_FanHP_Output.TabIndex = 5
        Me.txt_FanHP_Output.TabStop = False
        Me.txt_FanHP_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerSizing_Output
        '
        Me.txt_TowerSizing_Output.BackColor = System.Drawing.Color.White
        Me.txt_TowerSizing_Output.Location = New System.Drawing.Point(173, 99)
        Me.txt_TowerSizing_Output.Name = "txt_TowerSizing_Output"
        Me.txt_TowerSizing_Output.ReadOnly = True
        Me.txt_TowerSizing_Output.Size = New System.Drawing.Size(88, 20)
        Me.txt_TowerSizing_Output.TabIndex = 3
        Me.txt_TowerSizing_Output.TabStop = False
        Me.txt_TowerSizing_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_FanNum_Output
        '
        Me.txt_FanNum_Output.BackColor = System.Drawing.Color.White
        Me.txt_FanNum_Output.Location = New System.Drawing.Point(174, 74)
        Me.txt_FanNum_Output.Name = "txt_FanNum_Output"
        Me.txt_FanNum_Output.ReadOnly = True
        Me.txt_FanNum_Output.Size = New System.Drawing.Size(87, 20)
        Me.txt_FanNum_Output.TabIndex = 2
        Me.txt_FanNum_Output.TabStop = False
        Me.txt_FanNum_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerNum_Output
        '
        Me.txt_TowerNum_Output.BackColor = System.Drawing.Color.White
        Me.txt_TowerNum_Output.Location = New System.Drawing.Point(173, 49)
        Me.txt_TowerNum_Output.Name = "txt_TowerNum_Output"
        Me.txt_TowerNum_Output.ReadOnly = True
        Me.txt_TowerNum_Output.Size = New System.Drawing.Size(88, 20)
        Me.txt_TowerNum_Output.TabIndex = 1
        Me.txt_TowerNum_Output.TabStop = False
        Me.txt_TowerNum_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerType_Output
        '
        Me.txt_TowerType_Output.BackColor = System.Drawing.Color.White
        Me.txt_TowerType_Output.Location = New System.Drawing.Point(98, 23)
        Me.txt_TowerType_Output.Name = "txt_TowerType_Output"
        Me.txt_TowerType_Output.ReadOnly = True
        Me.txt_TowerType_Output.Size = New System.Drawing.Size(163, 20)
        Me.txt_TowerType_Output.TabIndex = 0
        Me.txt_TowerType_Output.TabStop = False
        Me.txt_TowerType_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fra_Tower
        '
        Me.fra_Tower.Controls.Add(Me.Label1)
        Me.fra_Tower.Controls.Add(Me.Label11)
        Me.fra_Tower.Controls.Add(Me.lbl_WBBin3)
        Me.fra_Tower.Controls.Add(Me.lbl_WBBin2)
        Me.fra_Tower.Controls.Add(Me.lbl_WBBin5)
        Me.fra_Tower.Controls.Add(Me.lbl_WBBin4)
        Me.fra_Tower.Controls.Add(Me.lbl_WBBin1)
        Me.fra_Tower.Controls.Add(Me.lbl_WBBin0)
        Me.fra_Tower.Controls.Add(Me.lbl_Bin)
        Me.fra_Tower.Controls.Add(Me.lbl_Energy)
        Me.fra_Tower.Controls.Add(Me.lbl_Hours)
        Me.fra_Tower.Controls.Add(Me.txt_EnergyTotal)
        Me.fra_Tower.Controls.Add(Me.txt_HoursTotal)
        Me.fra_Tower.Controls.Add(Me.txt_Energy5)
        Me.fra_Tower.Controls.Add(Me.txt_Hours5)
        Me.fra_Tower.Controls.Add(Me.txt_Energy4)
        Me.fra_Tower.Controls.Add(Me.txt_Hours4)
        Me.fra_Tower.Controls.Add(Me.txt_Energy3)
        Me.fra_Tower.Controls.Add(Me.txt_Hours3)
        Me.fra_Tower.Controls.Add(Me.txt_Energy2)
        Me.fra_Tower.Controls.Add(Me.txt_Hours2)
        Me.fra_Tower.Controls.Add(Me.txt_Energy1)
        Me.fra_Tower.Controls.Add(Me.txt_Hours1)
        Me.fra_Tower.Controls.Add(Me.txt_Energy0)
        Me.fra_Tower.Controls.Add(Me.txt_Hours0)
        Me.fra_Tower.Location = New System.Drawing.Point(28, 226)
        Me.fra_Tower.Name = "fra_Tower"
        Me.fra_Tower.Size = New System.Drawing.Size(671, 125)
        Me.fra_Tower.TabIndex = 1
        Me.fra_Tower.TabStop = False
        Me.fra_Tower.Text = "Tower Energy Summary"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(91, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(414, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Note: Tower calculations are made on an hourly basis.  Bins are shown here for br" & _
    "evity"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(585, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Total"
        '
        'lbl_WBBin3
        '
        Me.lbl_WBBin3.AutoSize = True
        Me.lbl_WBBin3.Location = New System.Drawing.Point(326, 26)
        Me.lbl_WBBin3.Name = "lbl_WBBin3"
        Me.lbl_WBBin3.Size = New System.Drawing.Size(53, 13)
        Me.lbl_WBBin3.TabIndex = 22
        Me.lbl_WBBin3.Text = "55 - 65 ºF"
        '
        'lbl_WBBin2
        '
        Me.lbl_WBBin2.AutoSize = True
        Me.lbl_WBBin2.Location = New System.Drawing.Point(248, 26)
        Me.lbl_WBBin2.Name = "lbl_WBBin2"
        Me.lbl_WBBin2.Size = New System.Drawing.Size(53, 13)
        Me.lbl_WBBin2.TabIndex = 21
        Me.lbl_WBBin2.Text = "45 - 55 ºF"
        '
        'lbl_WBBin5
        '
        Me.lbl_WBBin5.AutoSize = True
        Me.lbl_WBBin5.Location = New System.Drawing.Point(477, 26)
        Me.lbl_WBBin5.Name = "lbl_WBBin5"
        Me.lbl_WBBin5.Size = New System.Drawing.Size(62, 13)
        Me.lbl_WBBin5.TabIndex = 20
        Me.lbl_WBBin5.Text = "WB > 75 ºF"
        '
        'lbl_WBBin4
        '
        Me.lbl_WBBin4.AutoSize = True
        Me.lbl_WBBin4.Location = New System.Drawing.Point(406, 26)
        Me.lbl_WBBin4.Name = "lbl_WBBin4"
        Me.lbl_WBBin4.Size = New System.Drawing.Size(53, 13)
        Me.lbl_WBBin4.TabIndex = 19
        Me.lbl_WBBin4.Text = "65 - 75 ºF"
        '
        'lbl_WBBin1
        '
        Me.lbl_WBBin1.AutoSize = True
        Me.lbl_WBBin1.Location = New System.Drawing.Point(171, 26)
        Me.lbl_WBBin1.Name = "lbl_WBBin1"
        Me.lbl_WBBin1.Size = New System.Drawing.Size(53, 13)
        Me.lbl_WBBin1.TabIndex = 18
        Me.lbl_WBBin1.Text = "35 - 45 ºF"
        '
        'lbl_WBBin0
        '
        Me.lbl_WBBin0.AutoSize = True
        Me.lbl_WBBin0.Location = New System.Drawing.Point(91, 26)
        Me.lbl_WBBin0.Name = "lbl_WBBin0"
        Me.lbl_WBBin0.Size = New System.Drawing.Size(62, 13)
        Me.lbl_WBBin0.TabIndex = 17
        Me.lbl_WBBin0.Text = "WB < 35 ºF"
        '
        'lbl_Bin
        '
        Me.lbl_Bin.AutoSize = True
        Me.lbl_Bin.Location = New System.Drawing.Point(6, 26)
        Me.lbl_Bin.Name = "lbl_Bin"
        Me.lbl_Bin.Size = New System.Drawing.Size(46, 13)
        Me.lbl_Bin.TabIndex = 16
        Me.lbl_Bin.Text = "WB Bin:"
        '
        'lbl_Energy
        '
        Me.lbl_Energy.AutoSize = True
        Me.lbl_Energy.Location = New System.Drawing.Point(6, 79)
        Me.lbl_Energy.Name = "lbl_Energy"
        Me.lbl_Energy.Size = New System.Drawing.Size(75, 13)
        Me.lbl_Energy.TabIndex = 15
        Me.lbl_Energy.Text = "Energy [kWh]:"
        '
        'lbl_Hours
        '
        Me.lbl_Hours.AutoSize = True
        Me.lbl_Hours.Location = New System.Drawing.Point(6, 53)
        Me.lbl_Hours.Name = "lbl_Hours"
        Me.lbl_Hours.Size = New System.Drawing.Size(38, 13)
        Me.lbl_Hours.TabIndex = 14
        Me.lbl_Hours.Text = "Hours:"
        '
        'txt_EnergyTotal
        '
        Me.txt_EnergyTotal.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal.Location = New System.Drawing.Point(565, 75)
        Me.txt_EnergyTotal.Name = "txt_EnergyTotal"
        Me.txt_EnergyTotal.ReadOnly = True
        Me.txt_EnergyTotal.Size = New System.Drawing.Size(70, 20)
        Me.txt_EnergyTotal.TabIndex = 13
        Me.txt_EnergyTotal.TabStop = False
        Me.txt_EnergyTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HoursTotal
        '
        Me.txt_HoursTotal.BackColor = System.Drawing.Color.White
        Me.txt_HoursTotal.Location = New System.Drawing.Point(565, 49)
        Me.txt_HoursTotal.Name = "txt_HoursTotal"
        Me.txt_HoursTotal.ReadOnly = True
        Me.txt_HoursTotal.Size = New System.Drawing.Size(70, 20)
        Me.txt_HoursTotal.TabIndex = 6
        Me.txt_HoursTotal.TabStop = False
        Me.txt_HoursTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy5
        '
        Me.txt_Energy5.BackColor = System.Drawing.Color.White
        Me.txt_Energy5.Location = New System.Drawing.Point(472, 75)
        Me.txt_Energy5.Name = "txt_Energy5"
        Me.txt_Energy5.ReadOnly = True
        Me.txt_Energy5.Size = New System.Drawing.Size(70, 20)
        Me.txt_Energy5.TabIndex = 12
        Me.txt_Energy5.TabStop = False
        Me.txt_Energy5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours5
        '
        Me.txt_Hours5.BackColor = System.Drawing.Color.White
        Me.txt_Hours5.Location = New System.Drawing.Point(472, 49)
        Me.txt_Hours5.Name = "txt_Hours5"
        Me.txt_Hours5.ReadOnly = True
        Me.txt_Hours5.Size = New System.Drawing.Size(70, 20)
        Me.txt_Hours5.TabIndex = 5
        Me.txt_Hours5.TabStop = False
        Me.txt_Hours5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4
        '
        Me.txt_Energy4.BackColor = System.Drawing.Color.White
        Me.txt_Energy4.Location = New System.Drawing.Point(395, 75)
        Me.txt_Energy4.Name = "txt_Energy4"
        Me.txt_Energy4.ReadOnly = True
        Me.txt_Energy4.Size = New System.Drawing.Size(70, 20)
        Me.txt_Energy4.TabIndex = 11
        Me.txt_Energy4.TabStop = False
        Me.txt_Energy4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4
        '
        Me.txt_Hours4.BackColor = System.Drawing.Color.White
        Me.txt_Hours4.Location = New System.Drawing.Point(395, 49)
        Me.txt_Hours4.Name = "txt_Hours4"
        Me.txt_Hours4.ReadOnly = True
        Me.txt_Hours4.Size = New System.Drawing.Size(70, 20)
        Me.txt_Hours4.TabIndex = 4
        Me.txt_Hours4.TabStop = False
        Me.txt_Hours4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3
        '
        Me.txt_Energy3.BackColor = System.Drawing.Color.White
        Me.txt_Energy3.Location = New System.Drawing.Point(318, 75)
        Me.txt_Energy3.Name = "txt_Energy3"
        Me.txt_Energy3.ReadOnly = True
        Me.txt_Energy3.Size = New System.Drawing.Size(70, 20)
        Me.txt_Energy3.TabIndex = 10
        Me.txt_Energy3.TabStop = False
        Me.txt_Energy3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3
        '
        Me.txt_Hours3.BackColor = System.Drawing.Color.White
        Me.txt_Hours3.Location = New System.Drawing.Point(318, 49)
        Me.txt_Hours3.Name = "txt_Hours3"
        Me.txt_Hours3.ReadOnly = True
        Me.txt_Hours3.Size = New System.Drawing.Size(70, 20)
        Me.txt_Hours3.TabIndex = 3
        Me.txt_Hours3.TabStop = False
        Me.txt_Hours3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2
        '
        Me.txt_Energy2.BackColor = System.Drawing.Color.White
        Me.txt_Energy2.Location = New System.Drawing.Point(241, 75)
        Me.txt_Energy2.Name = "txt_Energy2"
        Me.txt_Energy2.ReadOnly = True
        Me.txt_Energy2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Energy2.TabIndex = 9
        Me.txt_Energy2.TabStop = False
        Me.txt_Energy2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2
        '
        Me.txt_Hours2.BackColor = System.Drawing.Color.White
        Me.txt_Hours2.Location = New System.Drawing.Point(241, 49)
        Me.txt_Hours2.Name = "txt_Hours2"
        Me.txt_Hours2.ReadOnly = True
        Me.txt_Hours2.Size = New System.Drawing.Size(70, 20)
        Me.txt_Hours2.TabIndex = 2
        Me.txt_Hours2.TabStop = False
        Me.txt_Hours2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1
        '
        Me.txt_Energy1.BackColor = System.Drawing.Color.White
        Me.txt_Energy1.Location = New System.Drawing.Point(164, 75)
        Me.txt_Energy1.Name = "txt_Energy1"
        Me.txt_Energy1.ReadOnly = True
        Me.txt_Energy1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Energy1.TabIndex = 8
        Me.txt_Energy1.TabStop = False
        Me.txt_Energy1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1
        '
        Me.txt_Hours1.BackColor = System.Drawing.Color.White
        Me.txt_Hours1.Location = New System.Drawing.Point(164, 49)
        Me.txt_Hours1.Name = "txt_Hours1"
        Me.txt_Hours1.ReadOnly = True
        Me.txt_Hours1.Size = New System.Drawing.Size(70, 20)
        Me.txt_Hours1.TabIndex = 1
        Me.txt_Hours1.TabStop = False
        Me.txt_Hours1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0
        '
        Me.txt_Energy0.BackColor = System.Drawing.Color.White
        Me.txt_Energy0.Location = New System.Drawing.Point(87, 75)
        Me.txt_Energy0.Name = "txt_Energy0"
        Me.txt_Energy0.ReadOnly = True
        Me.txt_Energy0.Size = New System.Drawing.Size(70, 20)
        Me.txt_Energy0.TabIndex = 7
        Me.txt_Energy0.TabStop = False
        Me.txt_Energy0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0
        '
        Me.txt_Hours0.BackColor = System.Drawing.Color.White
        Me.txt_Hours0.Location = New System.Drawing.Point(87, 49)
        Me.txt_Hours0.Name = "txt_Hours0"
        Me.txt_Hours0.ReadOnly = True
        Me.txt_Hours0.Size = New System.Drawing.Size(70, 20)
        Me.txt_Hours0.TabIndex = 0
        Me.txt_Hours0.TabStop = False
        Me.txt_Hours0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_Return
        '
        Me.cmd_Return.Location = New System.Drawing.Point(612, 357)
        Me.cmd_Return.Name = "cmd_Return"
        Me.cmd_Return.Size = New System.Drawing.Size(87, 43)
        Me.cmd_Return.TabIndex = 2
        Me.cmd_Return.Text = "Return to Output Screen"
        Me.cmd_Return.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(676, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'frm_ProposedTower
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(726, 412)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmd_Return)
        Me.Controls.Add(Me.fra_Tower)
        Me.Controls.Add(Me.fra_TowerData)
        Me.Name = "frm_ProposedTower"
        Me.Text = "Proposed Tower Details Screen"
        Me.fra_TowerData.ResumeLayout(False)
        Me.fra_TowerData.PerformLayout()
        Me.fra_Tower.ResumeLayout(False)
        Me.fra_Tower.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fra_TowerData As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_TowerHoursNotMet As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerTonnage As System.Windows.Forms.Label
    Friend WithEvents lbl_FanHP_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerSizing As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerNum_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_FanNum_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerType_Output As System.Windows.Forms.Label
    Friend WithEvents txt_LastCounter As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerTonnage_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_FanHP_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerSizing_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_FanNum_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerNum_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerType_Output As System.Windows.Forms.TextBox
    Friend WithEvents fra_Tower As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_WBBin3 As System.Windows.Forms.Label
    Friend WithEvents lbl_WBBin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_WBBin5 As System.Windows.Forms.Label
    Friend WithEvents lbl_WBBin4 As System.Windows.Forms.Label
    Friend WithEvents lbl_WBBin1 As System.Windows.Forms.Label
    Friend WithEvents lbl_WBBin0 As System.Windows.Forms.Label
    Friend WithEvents lbl_Bin As System.Windows.Forms.Label
    Friend WithEvents lbl_Energy As System.Windows.Forms.Label
    Friend WithEvents lbl_Hours As System.Windows.Forms.Label
    Friend WithEvents txt_EnergyTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_HoursTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours0 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmd_Return As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
