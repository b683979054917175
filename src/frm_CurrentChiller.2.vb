Partial Public Class frm_CurrentChiller
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_CurrentChiller))
        Me.fra_Chiller0 = New System.Windows.Forms.GroupBox()
        Me.txt_EnergyTotal0 = New System.Windows.Forms.TextBox()
        Me.txt_HoursTotal0 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0090 = New System.Windows.Forms.TextBox()
        Me.txt_Power0090 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0090 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0090 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Energy0100 = New System.Windows.Forms.TextBox()
        Me.txt_Power0100 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0100 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0100 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0070 = New System.Windows.Forms.TextBox()
        Me.txt_Power0070 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0070 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0070 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0080 = New System.Windows.Forms.TextBox()
        Me.txt_Power0080 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0080 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0080 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0060 = New System.Windows.Forms.TextBox()
        Me.txt_Power0060 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0060 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0060 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0040 = New System.Windows.Forms.TextBox()
        Me.txt_Power0040 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0040 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0040 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0050 = New System.Windows.Forms.TextBox()
        Me.txt_Power0050 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0050 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0050 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0030 = New System.Windows.Forms.TextBox()
        Me.txt_Power0030 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0030 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0030 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0010 = New System.Windows.Forms.TextBox()
        Me.txt_Power0010 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0010 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0010 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0020 = New System.Windows.Forms.TextBox()
        Me.txt_Power0020 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0020 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0020 = New System.Windows.Forms.TextBox()
        Me.txt_Energy0000 = New System.Windows.Forms.TextBox()
        Me.txt_Power0000 = New System.Windows.Forms.TextBox()
        Me.txt_Hours0000 = New System.Windows.Forms.TextBox()
        Me.txt_Eff0000 = New System.Windows.Forms.TextBox()
        Me.lbl_Energy1 = New System.Windows.Forms.Label()
        Me.lbl_Hours1 = New System.Windows.Forms.Label()
        Me.lbl_Power1 = New System.Windows.Forms.Label()
        Me.lbl_Eff1 = New System.Windows.Forms.Label()
        Me.lbl_Load5 = New System.Windows.Forms.Label()
        Me.lbl_Load1 = New System.Windows.Forms.Label()
        Me.lbl_Load10 = New System.Windows.Forms.Label()
        Me.lbl_Load9 = New System.Windows.Forms.Label()
        Me.lbl_Load7 = New System.Windows.Forms.Label()
        Me.lbl_Load8 = New System.Windows.Forms.Label()
        Me.lbl_Load0 = New System.Windows.Forms.Label()
        Me.lbl_Load6 = New System.Windows.Forms.Label()
        Me.lbl_Total = New System.Windows.Forms.Label()
        Me.lbl_Load3 = New System.Windows.Forms.Label()
        Me.lbl_Load4 = New System.Windows.Forms.Label()
        Me.lbl_Load2 = New System.Windows.Forms.Label()
        Me.fra_Chiller1 = New System.Windows.Forms.GroupBox()
        Me.txt_EnergyTotal1 = New System.Windows.Forms.TextBox()
        Me.txt_HoursTotal1 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1090 = New System.Windows.Forms.TextBox()
        Me.txt_Power1090 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1090 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1090 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_Energy1100 = New System.Windows.Forms.TextBox()
        Me.txt_Power1100 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1100 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1100 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1070 = New System.Windows.Forms.TextBox()
        Me.txt_Power1070 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1070 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1070 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1080 = New System.Windows.Forms.TextBox()
        Me.txt_Power1080 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1080 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1080 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1060 = New System.Windows.Forms.TextBox()
        Me.txt_Power1060 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1060 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1060 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1040 = New System.Windows.Forms.TextBox()
        Me.txt_Power1040 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1040 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1040 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1050 = New System.Windows.Forms.TextBox()
        Me.txt_Power1050 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1050 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1050 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1030 = New System.Windows.Forms.TextBox()
        Me.txt_Power1030 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1030 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1030 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1010 = New System.Windows.Forms.TextBox()
        Me.txt_Power1010 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1010 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1010 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1020 = New System.Windows.Forms.TextBox()
        Me.txt_Power1020 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1020 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1020 = New System.Windows.Forms.TextBox()
        Me.txt_Energy1000 = New System.Windows.Forms.TextBox()
        Me.txt_Power1000 = New System.Windows.Forms.TextBox()
        Me.txt_Hours1000 = New System.Windows.Forms.TextBox()
        Me.txt_Eff1000 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fra_Chiller2 = New System.Windows.Forms.GroupBox()
        Me.txt_EnergyTotal2 = New System.Windows.Forms.TextBox()
        Me.txt_HoursTotal2 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2090 = New System.Windows.Forms.TextBox()
        Me.txt_Power2090 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2090 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2090 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_Energy2100 = New System.Windows.Forms.TextBox()
        Me.txt_Power2100 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2100 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2100 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2070 = New System.Windows.Forms.TextBox()
        Me.txt_Power2070 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2070 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2070 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2080 = New System.Windows.Forms.TextBox()
        Me.txt_Power2080 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2080 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2080 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2060 = New System.Windows.Forms.TextBox()
        Me.txt_Power2060 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2060 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2060 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2040 = New System.Windows.Forms.TextBox()
        Me.txt_Power2040 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2040 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2040 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2050 = New System.Windows.Forms.TextBox()
        Me.txt_Power2050 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2050 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2050 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2030 = New System.Windows.Forms.TextBox()
        Me.txt_Power2030 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2030 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2030 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2010 = New System.Windows.Forms.TextBox()
        Me.txt_Power2010 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2010 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2010 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2020 = New System.Windows.Forms.TextBox()
        Me.txt_Power2020 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2020 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2020 = New System.Windows.Forms.TextBox()
        Me.txt_Energy2000 = New System.Windows.Forms.TextBox()
        Me.txt_Power2000 = New System.Windows.Forms.TextBox()
        Me.txt_Hours2000 = New System.Windows.Forms.TextBox()
        Me.txt_Eff2000 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fra_Chiller3 = New System.Windows.Forms.GroupBox()
        Me.txt_EnergyTotal3 = New System.Windows.Forms.TextBox()
        Me.txt_HoursTotal3 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3090 = New System.Windows.Forms.TextBox()
        Me.txt_Power3090 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3090 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3090 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_Energy3100 = New System.Windows.Forms.TextBox()
        Me.txt_Power3100 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3100 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3100 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3070 = New System.Windows.Forms.TextBox()
        Me.txt_Power3070 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3070 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3070 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3080 = New System.Windows.Forms.TextBox()
        Me.txt_Power3080 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3080 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3080 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3060 = New System.Windows.Forms.TextBox()
        Me.txt_Power3060 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3060 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3060 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3040 = New System.Windows.Forms.TextBox()
        Me.txt_Power3040 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3040 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3040 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3050 = New System.Windows.Forms.TextBox()
        Me.txt_Power3050 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3050 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3050 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3030 = New System.Windows.Forms.TextBox()
        Me.txt_Power3030 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3030 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3030 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3010 = New System.Windows.Forms.TextBox()
        Me.txt_Power3010 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3010 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3010 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3020 = New System.Windows.Forms.TextBox()
        Me.txt_Power3020 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3020 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3020 = New System.Windows.Forms.TextBox()
        Me.txt_Energy3000 = New System.Windows.Forms.TextBox()
        Me.txt_Power3000 = New System.Windows.Forms.TextBox()
        Me.txt_Hours3000 = New System.Windows.Forms.TextBox()
        Me.txt_Eff3000 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.fra_Chiller4 = New System.Windows.Forms.GroupBox()
        Me.txt_EnergyTotal4 = New System.Windows.Forms.TextBox()
        Me.txt_HoursTotal4 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4090 = New System.Windows.Forms.TextBox()
        Me.txt_Power4090 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4090 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4090 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_Energy4100 = New System.Windows.Forms.TextBox()
        Me.txt_Power4100 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4100 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4100 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4070 = New System.Windows.Forms.TextBox()
        Me.txt_Power4070 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4070 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4070 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4080 = New System.Windows.Forms.TextBox()
        Me.txt_Power4080 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4080 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4080 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4060 = New System.Windows.Forms.TextBox()
        Me.txt_Power4060 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4060 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4060 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4040 = New System.Windows.Forms.TextBox()
        Me.txt_Power4040 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4040 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4040 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4050 = New System.Windows.Forms.TextBox()
        Me.txt_Power4050 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4050 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4050 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4030 = New System.Windows.Forms.TextBox()
        Me.txt_Power4030 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4030 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4030 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4010 = New System.Windows.Forms.TextBox()
        Me.txt_Power4010 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4010 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4010 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4020 = New System.Windows.Forms.TextBox()
        Me.txt_Power4020 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4020 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4020 = New System.Windows.Forms.TextBox()
        Me.txt_Energy4000 = New System.Windows.Forms.TextBox()
        Me.txt_Power4000 = New System.Windows.Forms.TextBox()
        Me.txt_Hours4000 = New System.Windows.Forms.TextBox()
        Me.txt_Eff4000 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmd_Return = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fra_Chiller0.SuspendLayout()
        Me.fra_Chiller1.SuspendLayout()
        Me.fra_Chiller2.SuspendLayout()
        Me.fra_Chiller3.SuspendLayout()
        Me.fra_Chiller4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fra_Chiller0
        '
        Me.fra_Chiller0.Controls.Add(Me.txt_EnergyTotal0)
        Me.fra_Chiller0.Controls.Add(Me.txt_HoursTotal0)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0090)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0090)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0090)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0090)
        Me.fra_Chiller0.Controls.Add(Me.Label1)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0100)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0100)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0100)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0100)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0070)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0070)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0070)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0070)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0080)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0080)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0080)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0080)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0060)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0060)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0060)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0060)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0040)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0040)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0040)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0040)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0050)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0050)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0050)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0050)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0030)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0030)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0030)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0030)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0010)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0010)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0010)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0010)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0020)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0020)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0020)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0020)
        Me.fra_Chiller0.Controls.Add(Me.txt_Energy0000)
        Me.fra_Chiller0.Controls.Add(Me.txt_Power0000)
        Me.fra_Chiller0.Controls.Add(Me.txt_Hours0000)
        Me.fra_Chiller0.Controls.Add(Me.txt_Eff0000)
        Me.fra_Chiller0.Controls.Add(Me.lbl_Energy1)
        Me.fra_Chiller0.Controls.Add(Me.lbl_Hours1)
        Me.fra_Chiller0.Controls.Add(Me.lbl_Power1)
        Me.fra_Chiller0.Controls.Add(Me.lbl_Eff1)
        Me.fra_Chiller0.Location = New System.Drawing.Point(12, 26)
        Me.fra_Chiller0.Name = "fra_Chiller0"
        Me.fra_Chiller0.Size = New System.Drawing.Size(778, 107)
        Me.fra_Chiller0.TabIndex = 0
        Me.fra_Chiller0.TabStop = False
        Me.fra_Chiller0.Text = "Chiller 1"
        '
        'txt_EnergyTotal0
        '
        Me.txt_EnergyTotal0.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal0.Location = New System.Drawing.Point(699, 79)
        Me.txt_EnergyTotal0.Name = "txt_EnergyTotal0"
        Me.txt_EnergyTotal0.ReadOnly = True
        Me.txt_EnergyTotal0.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal0.TabIndex = 50
        Me.txt_EnergyTotal0.TabStop = False
        Me.txt_EnergyTotal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HoursTotal0
        '
        Me.txt_HoursTotal0.BackColor = System.Drawing.Color.White
        Me.txt_HoursTotal0.Location = New System.Drawing.Point(699, 39)
        Me.txt_HoursTotal0.Name = "txt_HoursTotal0"
        Me.txt_HoursTotal0.ReadOnly = True
        Me.txt_HoursTotal0.Size = New System.Drawing.Size(66, 20)
        Me.txt_HoursTotal0.TabIndex = 49
        Me.txt_HoursTotal0.TabStop = False
        Me.txt_HoursTotal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0090
        '
        Me.txt_Energy0090.BackColor = System.Drawing.Color.White
        Me.txt_Energy0090.Location = New System.Drawing.Point(582, 79)
        Me.txt_Energy0090.Name = "txt_Energy0090"
        Me.txt_Energy0090.ReadOnly = True
        Me.txt_Energy0090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0090.TabIndex = 47
        Me.txt_Energy0090.TabStop = False
        Me.txt_Energy0090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0090
        '
        Me.txt_Power0090.BackColor = System.Drawing.Color.White
        Me.txt_Power0090.Location = New System.Drawing.Point(582, 59)
        Me.txt_Power0090.Name = "txt_Power0090"
        Me.txt_Power0090.ReadOnly = True
        Me.txt_Power0090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0090.TabIndex = 46
        Me.txt_Power0090.TabStop = False
        Me.txt_Power0090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0090
        '
        Me.txt_Hours0090.BackColor = System.Drawing.Color.White
        Me.txt_Hours0090.Location = New System.Drawing.Point(582, 39)
        Me.txt_Hours0090.Name = "txt_Hours0090"
        Me.txt_Hours0090.ReadOnly = True
        Me.txt_Hours0090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0090.TabIndex = 45
        Me.txt_Hours0090.TabStop = False
        Me.txt_Hours0090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0090
        '
        Me.txt_Eff0090.BackColor = System.Drawing.Color.White
        Me.txt_Eff0090.Location = New System.Drawing.Point(582, 19)
        Me.txt_Eff0090.Name = "txt_Eff0090"
        Me.txt_Eff0090.ReadOnly = True
        Me.txt_Eff0090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0090.TabIndex = 44
        Me.txt_Eff0090.TabStop = False
        Me.txt_Eff0090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(87, -16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Label1"
        '
        'txt_Energy0100
        '
        Me.txt_Energy0100.BackColor = System.Drawing.Color.White
        Me.txt_Energy0100.Location = New System.Drawing.Point(637, 79)
        Me.txt_Energy0100.Name = "txt_Energy0100"
        Me.txt_Energy0100.ReadOnly = True
        Me.txt_Energy0100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0100.TabIndex = 43
        Me.txt_Energy0100.TabStop = False
        Me.txt_Energy0100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0100
        '
        Me.txt_Power0100.BackColor = System.Drawing.Color.White
        Me.txt_Power0100.Location = New System.Drawing.Point(637, 59)
        Me.txt_Power0100.Name = "txt_Power0100"
        Me.txt_Power0100.ReadOnly = True
        Me.txt_Power0100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0100.TabIndex = 42
        Me.txt_Power0100.TabStop = False
        Me.txt_Power0100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0100
        '
        Me.txt_Hours0100.BackColor = System.Drawing.Color.White
        Me.txt_Hours0100.Location = New System.Drawing.Point(637, 39)
        Me.txt_Hours0100.Name = "txt_Hours0100"
        Me.txt_Hours0100.ReadOnly = True
        Me.txt_Hours0100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0100.TabIndex = 41
        Me.txt_Hours0100.TabStop = False
        Me.txt_Hours0100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0100
        '
        Me.txt_Eff0100.BackColor = System.Drawing.Color.White
        Me.txt_Eff0100.Location = New System.Drawing.Point(637, 19)
        Me.txt_Eff0100.Name = "txt_Eff0100"
        Me.txt_Eff0100.ReadOnly = True
        Me.txt_Eff0100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0100.TabIndex = 40
        Me.txt_Eff0100.TabStop = False
        Me.txt_Eff0100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0070
        '
        Me.txt_Energy0070.BackColor = System.Drawing.Color.White
        Me.txt_Energy0070.Location = New System.Drawing.Point(472, 79)
        Me.txt_Energy0070.Name = "txt_Energy0070"
        Me.txt_Energy0070.ReadOnly = True
        Me.txt_Energy0070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0070.TabIndex = 39
        Me.txt_Energy0070.TabStop = False
        Me.txt_Energy0070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0070
        '
        Me.txt_Power0070.BackColor = System.Drawing.Color.White
        Me.txt_Power0070.Location = New System.Drawing.Point(472, 59)
        Me.txt_Power0070.Name = "txt_Power0070"
        Me.txt_Power0070.ReadOnly = True
        Me.txt_Power0070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0070.TabIndex = 38
        Me.txt_Power0070.TabStop = False
        Me.txt_Power0070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0070
        '
        Me.txt_Hours0070.BackColor = System.Drawing.Color.White
        Me.txt_Hours0070.Location = New System.Drawing.Point(472, 39)
        Me.txt_Hours0070.Name = "txt_Hours0070"
        Me.txt_Hours0070.ReadOnly = True
        Me.txt_Hours0070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0070.TabIndex = 37
        Me.txt_Hours0070.TabStop = False
        Me.txt_Hours0070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0070
        '
        Me.txt_Eff0070.BackColor = System.Drawing.Color.White
        Me.txt_Eff0070.Location = New System.Drawing.Point(472, 19)
        Me.txt_Eff0070.Name = "txt_Eff0070"
        Me.txt_Eff0070.ReadOnly = True
        Me.txt_Eff0070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0070.TabIndex = 36
        Me.txt_Eff0070.TabStop = False
        Me.txt_Eff0070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0080
        '
        Me.txt_Energy0080.BackColor = System.Drawing.Color.White
        Me.txt_Energy0080.Location = New System.Drawing.Point(527, 79)
        Me.txt_Energy0080.Name = "txt_Energy0080"
        Me.txt_Energy0080.ReadOnly = True
        Me.txt_Energy0080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0080.TabIndex = 35
        Me.txt_Energy0080.TabStop = False
        Me.txt_Energy0080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0080
        '
        Me.txt_Power0080.BackColor = System.Drawing.Color.White
        Me.txt_Power0080.Location = New System.Drawing.Point(527, 59)
        Me.txt_Power0080.Name = "txt_Power0080"
        Me.txt_Power0080.ReadOnly = True
        Me.txt_Power0080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0080.TabIndex = 34
        Me.txt_Power0080.TabStop = False
        Me.txt_Power0080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0080
        '
        Me.txt_Hours0080.BackColor = System.Drawing.Color.White
        Me.txt_Hours0080.Location = New System.Drawing.Point(527, 39)
        Me.txt_Hours0080.Name = "txt_Hours0080"
        Me.txt_Hours0080.ReadOnly = True
        Me.txt_Hours0080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0080.TabIndex = 33
        Me.txt_Hours0080.TabStop = False
        Me.txt_Hours0080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0080
        '
        Me.txt_Eff0080.BackColor = System.Drawing.Color.White
        Me.txt_Eff0080.Location = New System.Drawing.Point(527, 19)
        Me.txt_Eff0080.Name = "txt_Eff0080"
        Me.txt_Eff0080.ReadOnly = True
        Me.txt_Eff0080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0080.TabIndex = 32
        Me.txt_Eff0080.TabStop = False
        Me.txt_Eff0080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0060
        '
        Me.txt_Energy0060.BackColor = System.Drawing.Color.White
        Me.txt_Energy0060.Location = New System.Drawing.Point(417, 79)
        Me.txt_Energy0060.Name = "txt_Energy0060"
        Me.txt_Energy0060.ReadOnly = True
        Me.txt_Energy0060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0060.TabIndex = 31
        Me.txt_Energy0060.TabStop = False
        Me.txt_Energy0060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0060
        '
        Me.txt_Power0060.BackColor = System.Drawing.Color.White
        Me.txt_Power0060.Location = New System.Drawing.Point(417, 59)
        Me.txt_Power0060.Name = "txt_Power0060"
        Me.txt_Power0060.ReadOnly = True
        Me.txt_Power0060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0060.TabIndex = 30
        Me.txt_Power0060.TabStop = False
        Me.txt_Power0060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0060
        '
        Me.txt_Hours0060.BackColor = System.Drawing.Color.White
        Me.txt_Hours0060.Location = New System.Drawing.Point(417, 39)
        Me.txt_Hours0060.Name = "txt_Hours0060"
        Me.txt_Hours0060.ReadOnly = True
        Me.txt_Hours0060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0060.TabIndex = 29
        Me.txt_Hours0060.TabStop = False
        Me.txt_Hours0060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0060
        '
        Me.txt_Eff0060.BackColor = System.Drawing.Color.White
        Me.txt_Eff0060.Location = New System.Drawing.Point(417, 19)
        Me.txt_Eff0060.Name = "txt_Eff0060"
        Me.txt_Eff0060.ReadOnly = True
        Me.txt_Eff0060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0060.TabIndex = 28
        Me.txt_Eff0060.TabStop = False
        Me.txt_Eff0060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0040
        '
        Me.txt_Energy0040.BackColor = System.Drawing.Color.White
        Me.txt_Energy0040.Location = New System.Drawing.Point(307, 79)
        Me.txt_Energy0040.Name = "txt_Energy0040"
        Me.txt_Energy0040.ReadOnly = True
        Me.txt_Energy0040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0040.TabIndex = 27
        Me.txt_Energy0040.TabStop = False
        Me.txt_Energy0040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0040
        '
        Me.txt_Power0040.BackColor = System.Drawing.Color.White
        Me.txt_Power0040.Location = New System.Drawing.Point(307, 59)
        Me.txt_Power0040.Name = "txt_Power0040"
        Me.txt_Power0040.ReadOnly = True
        Me.txt_Power0040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0040.TabIndex = 26
        Me.txt_Power0040.TabStop = False
        Me.txt_Power0040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0040
        '
        Me.txt_Hours0040.BackColor = System.Drawing.Color.White
        Me.txt_Hours0040.Location = New System.Drawing.Point(307, 39)
        Me.txt_Hours0040.Name = "txt_Hours0040"
        Me.txt_Hours0040.ReadOnly = True
        Me.txt_Hours0040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0040.TabIndex = 25
        Me.txt_Hours0040.TabStop = False
        Me.txt_Hours0040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0040
        '
        Me.txt_Eff0040.BackColor = System.Drawing.Color.White
        Me.txt_Eff0040.Location = New System.Drawing.Point(307, 19)
        Me.txt_Eff0040.Name = "txt_Eff0040"
        Me.txt_Eff0040.ReadOnly = True
        Me.txt_Eff0040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0040.TabIndex = 24
        Me.txt_Eff0040.TabStop = False
        Me.txt_Eff0040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0050
        '
        Me.txt_Energy0050.BackColor = System.Drawing.Color.White
        Me.txt_Energy0050.Location = New System.Drawing.Point(362, 79)
        Me.txt_Energy0050.Name = "txt_Energy0050"
        Me.txt_Energy0050.ReadOnly = True
        Me.txt_Energy0050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0050.TabIndex = 23
        Me.txt_Energy0050.TabStop = False
        Me.txt_Energy0050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0050
        '
        Me.txt_Power0050.BackColor = System.Drawing.Color.White
        Me.txt_Power0050.Location = New System.Drawing.Point(362, 59)
        Me.txt_Power0050.Name = "txt_Power0050"
        Me.txt_Power0050.ReadOnly = True
        Me.txt_Power0050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0050.TabIndex = 22
        Me.txt_Power0050.TabStop = False
        Me.txt_Power0050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0050
        '
        Me.txt_Hours0050.BackColor = System.Drawing.Color.White
        Me.txt_Hours0050.Location = New System.Drawing.Point(362, 39)
        Me.txt_Hours0050.Name = "txt_Hours0050"
        Me.txt_Hours0050.ReadOnly = True
        Me.txt_Hours0050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0050.TabIndex = 21
        Me.txt_Hours0050.TabStop = False
        Me.txt_Hours0050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0050
        '
        Me.txt_Eff0050.BackColor = System.Drawing.Color.White
        Me.txt_Eff0050.Location = New System.Drawing.Point(362, 19)
        Me.txt_Eff0050.Name = "txt_Eff0050"
        Me.txt_Eff0050.ReadOnly = True
        Me.txt_Eff0050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0050.TabIndex = 20
        Me.txt_Eff0050.TabStop = False
        Me.txt_Eff0050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0030
        '
        Me.txt_Energy0030.BackColor = System.Drawing.Color.White
        Me.txt_Energy0030.Location = New System.Drawing.Point(252, 79)
        Me.txt_Energy0030.Name = "txt_Energy0030"
        Me.txt_Energy0030.ReadOnly = True
        Me.txt_Energy0030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0030.TabIndex = 19
        Me.txt_Energy0030.TabStop = False
        Me.txt_Energy0030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0030
        '
        Me.txt_Power0030.BackColor = System.Drawing.Color.White
        Me.txt_Power0030.Location = New System.Drawing.Point(252, 59)
        Me.txt_Power0030.Name = "txt_Power0030"
        Me.txt_Power0030.ReadOnly = True
        Me.txt_Power0030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0030.TabIndex = 18
        Me.txt_Power0030.TabStop = False
        Me.txt_Power0030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0030
        '
        Me.txt_Hours0030.BackColor = System.Drawing.Color.White
        Me.txt_Hours0030.Location = New System.Drawing.Point(252, 39)
        Me.txt_Hours0030.Name = "txt_Hours0030"
        Me.txt_Hours0030.ReadOnly = True
        Me.txt_Hours0030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0030.TabIndex = 17
        Me.txt_Hours0030.TabStop = False
        Me.txt_Hours0030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0030
        '
        Me.txt_Eff0030.BackColor = System.Drawing.Color.White
        Me.txt_Eff0030.Location = New System.Drawing.Point(252, 19)
        Me.txt_Eff0030.Name = "txt_Eff0030"
        Me.txt_Eff0030.ReadOnly = True
        Me.txt_Eff0030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0030.TabIndex = 16
        Me.txt_Eff0030.TabStop = False
        Me.txt_Eff0030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0010
        '
        Me.txt_Energy0010.BackColor = System.Drawing.Color.White
        Me.txt_Energy0010.Location = New System.Drawing.Point(142, 79)
        Me.txt_Energy0010.Name = "txt_Energy0010"
        Me.txt_Energy0010.ReadOnly = True
        Me.txt_Energy0010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0010.TabIndex = 15
        Me.txt_Energy0010.TabStop = False
        Me.txt_Energy0010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0010
        '
        Me.txt_Power0010.BackColor = System.Drawing.Color.White
        Me.txt_Power0010.Location = New System.Drawing.Point(142, 59)
        Me.txt_Power0010.Name = "txt_Power0010"
        Me.txt_Power0010.ReadOnly = True
        Me.txt_Power0010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0010.TabIndex = 14
        Me.txt_Power0010.TabStop = False
        Me.txt_Power0010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0010
        '
        Me.txt_Hours0010.BackColor = System.Drawing.Color.White
        Me.txt_Hours0010.Location = New System.Drawing.Point(142, 39)
        Me.txt_Hours0010.Name = "txt_Hours0010"
        Me.txt_Hours0010.ReadOnly = True
        Me.txt_Hours0010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0010.TabIndex = 13
        Me.txt_Hours0010.TabStop = False
        Me.txt_Hours0010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0010
        '
        Me.txt_Eff0010.BackColor = System.Drawing.Color.White
        Me.txt_Eff0010.Location = New System.Drawing.Point(142, 19)
        Me.txt_Eff0010.Name = "txt_Eff0010"
        Me.txt_Eff0010.ReadOnly = True
        Me.txt_Eff0010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0010.TabIndex = 12
        Me.txt_Eff0010.TabStop = False
        Me.txt_Eff0010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0020
        '
        Me.txt_Energy0020.BackColor = System.Drawing.Color.White
        Me.txt_Energy0020.Location = New System.Drawing.Point(197, 79)
        Me.txt_Energy0020.Name = "txt_Energy0020"
        Me.txt_Energy0020.ReadOnly = True
        Me.txt_Energy0020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0020.TabIndex = 11
        Me.txt_Energy0020.TabStop = False
        Me.txt_Energy0020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0020
        '
        Me.txt_Power0020.BackColor = System.Drawing.Color.White
        Me.txt_Power0020.Location = New System.Drawing.Point(197, 59)
        Me.txt_Power0020.Name = "txt_Power0020"
        Me.txt_Power0020.ReadOnly = True
        Me.txt_Power0020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0020.TabIndex = 10
        Me.txt_Power0020.TabStop = False
        Me.txt_Power0020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0020
        '
        Me.txt_Hours0020.BackColor = System.Drawing.Color.White
        Me.txt_Hours0020.Location = New System.Drawing.Point(197, 39)
        Me.txt_Hours0020.Name = "txt_Hours0020"
        Me.txt_Hours0020.ReadOnly = True
        Me.txt_Hours0020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0020.TabIndex = 9
        Me.txt_Hours0020.TabStop = False
        Me.txt_Hours0020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0020
        '
        Me.txt_Eff0020.BackColor = System.Drawing.Color.White
        Me.txt_Eff0020.Location = New System.Drawing.Point(197, 19)
        Me.txt_Eff0020.Name = "txt_Eff0020"
        Me.txt_Eff0020.ReadOnly = True
        Me.txt_Eff0020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0020.TabIndex = 8
        Me.txt_Eff0020.TabStop = False
        Me.txt_Eff0020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy0000
        '
        Me.txt_Energy0000.BackColor = System.Drawing.Color.White
        Me.txt_Energy0000.Location = New System.Drawing.Point(87, 79)
        Me.txt_Energy0000.Name = "txt_Energy0000"
        Me.txt_Energy0000.ReadOnly = True
        Me.txt_Energy0000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy0000.TabIndex = 7
        Me.txt_Energy0000.TabStop = False
        Me.txt_Energy0000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power0000
        '
        Me.txt_Power0000.BackColor = System.Drawing.Color.White
        Me.txt_Power0000.Location = New System.Drawing.Point(87, 59)
        Me.txt_Power0000.Name = "txt_Power0000"
        Me.txt_Power0000.ReadOnly = True
        Me.txt_Power0000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power0000.TabIndex = 6
        Me.txt_Power0000.TabStop = False
        Me.txt_Power0000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours0000
        '
        Me.txt_Hours0000.BackColor = System.Drawing.Color.White
        Me.txt_Hours0000.Location = New System.Drawing.Point(87, 39)
        Me.txt_Hours0000.Name = "txt_Hours0000"
        Me.txt_Hours0000.ReadOnly = True
        Me.txt_Hours0000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours0000.TabIndex = 5
        Me.txt_Hours0000.TabStop = False
        Me.txt_Hours0000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff0000
        '
        Me.txt_Eff0000.BackColor = System.Drawing.Color.White
        Me.txt_Eff0000.Location = New System.Drawing.Point(87, 19)
        Me.txt_Eff0000.Name = "txt_Eff0000"
        Me.txt_Eff0000.ReadOnly = True
        Me.txt_Eff0000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff0000.TabIndex = 4
        Me.txt_Eff0000.TabStop = False
        Me.txt_Eff0000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Energy1
        '
        Me.lbl_Energy1.AutoSize = True
        Me.lbl_Energy1.Location = New System.Drawing.Point(10, 79)
        Me.lbl_Energy1.Name = "lbl_Energy1"
        Me.lbl_Energy1.Size = New System.Drawing.Size(75, 13)
        Me.lbl_Energy1.TabIndex = 3
        Me.lbl_Energy1.Text = "Energy [kWh]:"
        '
        'lbl_Hours1
        '
        Me.lbl_Hours1.AutoSize = True
        Me.lbl_Hours1.Location = New System.Drawing.Point(10, 39)
        Me.lbl_Hours1.Name = "lbl_Hours1"
        Me.lbl_Hours1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_Hours1.TabIndex = 2
        Me.lbl_Hours1.Text = "Hours:"
        '
        'lbl_Power1
        '
        Me.lbl_Power1.AutoSize = True
        Me.lbl_Power1.Location = New System.Drawing.Point(10, 59)
        Me.lbl_Power1.Name = "lbl_Power1"
        Me.lbl_Power1.Size = New System.Drawing.Size(66, 13)
        Me.lbl_Power1.TabIndex = 1
        Me.lbl_Power1.Text = "Power [kW]:"
        '
        'lbl_Eff1
        '
        Me.lbl_Eff1.AutoSize = True
        Me.lbl_Eff1.Location = New System.Drawing.Point(10, 19)
        Me.lbl_Eff1.Name = "lbl_Eff1"
        Me.lbl_Eff1.Size = New System.Drawing.Size(53, 13)
        Me.lbl_Eff1.TabIndex = 0
        Me.lbl_Eff1.Text = "[kW/ton]:"
        '
        'lbl_Load5
        '
        Me.lbl_Load5.AutoSize = True
        Me.lbl_Load5.Location = New System.Drawing.Point(371, 10)
        Me.lbl_Load5.Name = "lbl_Load5"
        Me.lbl_Load5.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load5.TabIndex = 49
        Me.lbl_Load5.Text = "50% Load"
        '
        'lbl_Load1
        '
        Me.lbl_Load1.AutoSize = True
        Me.lbl_Load1.Location = New System.Drawing.Point(151, 10)
        Me.lbl_Load1.Name = "lbl_Load1"
        Me.lbl_Load1.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load1.TabIndex = 50
        Me.lbl_Load1.Text = "10% Load"
        '
        'lbl_Load10
        '
        Me.lbl_Load10.AutoSize = True
        Me.lbl_Load10.Location = New System.Drawing.Point(646, 10)
        Me.lbl_Load10.Name = "lbl_Load10"
        Me.lbl_Load10.Size = New System.Drawing.Size(60, 13)
        Me.lbl_Load10.TabIndex = 49
        Me.lbl_Load10.Text = "100% Load"
        '
        'lbl_Load9
        '
        Me.lbl_Load9.AutoSize = True
        Me.lbl_Load9.Location = New System.Drawing.Point(591, 10)
        Me.lbl_Load9.Name = "lbl_Load9"
        Me.lbl_Load9.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load9.TabIndex = 50
        Me.lbl_Load9.Text = "90% Load"
        '
        'lbl_Load7
        '
        Me.lbl_Load7.AutoSize = True
        Me.lbl_Load7.Location = New System.Drawing.Point(481, 10)
        Me.lbl_Load7.Name = "lbl_Load7"
        Me.lbl_Load7.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load7.TabIndex = 51
        Me.lbl_Load7.Text = "70% Load"
        '
        'lbl_Load8
        '
        Me.lbl_Load8.AutoSize = True
        Me.lbl_Load8.Location = New System.Drawing.Point(536, 10)
        Me.lbl_Load8.Name = "lbl_Load8"
        Me.lbl_Load8.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load8.TabIndex = 52
        Me.lbl_Load8.Text = "80% Load"
        '
        'lbl_Load0
        '
        Me.lbl_Load0.AutoSize = True
        Me.lbl_Load0.Location = New System.Drawing.Point(96, 10)
        Me.lbl_Load0.Name = "lbl_Load0"
        Me.lbl_Load0.Size = New System.Drawing.Size(48, 13)
        Me.lbl_Load0.TabIndex = 53
        Me.lbl_Load0.Text = "0% Load"
        '
        'lbl_Load6
        '
        Me.lbl_Load6.AutoSize = True
        Me.lbl_Load6.Location = New System.Drawing.Point(426, 10)
        Me.lbl_Load6.Name = "lbl_Load6"
        Me.lbl_Load6.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load6.TabIndex = 54
        Me.lbl_Load6.Text = "60% Load"
        '
        'lbl_Total
        '
        Me.lbl_Total.AutoSize = True
        Me.lbl_Total.Location = New System.Drawing.Point(724, 10)
        Me.lbl_Total.Name = "lbl_Total"
        Me.lbl_Total.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Total.TabIndex = 55
        Me.lbl_Total.Text = "Total"
        '
        'lbl_Load3
        '
        Me.lbl_Load3.AutoSize = True
        Me.lbl_Load3.Location = New System.Drawing.Point(261, 10)
        Me.lbl_Load3.Name = "lbl_Load3"
        Me.lbl_Load3.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load3.TabIndex = 56
        Me.lbl_Load3.Text = "30% Load"
        '
        'lbl_Load4
        '
        Me.lbl_Load4.AutoSize = True
        Me.lbl_Load4.Location = New System.Drawing.Point(316, 10)
        Me.lbl_Load4.Name = "lbl_Load4"
        Me.lbl_Load4.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load4.TabIndex = 57
        Me.lbl_Load4.Text = "40% Load"
        '
        'lbl_Load2
        '
        Me.lbl_Load2.AutoSize = True
        Me.lbl_Load2.Location = New System.Drawing.Point(206, 10)
        Me.lbl_Load2.Name = "lbl_Load2"
        Me.lbl_Load2.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Load2.TabIndex = 58
        Me.lbl_Load2.Text = "20% Load"
        '
        'fra_Chiller1
        '
        Me.fra_Chiller1.Controls.Add(Me.txt_EnergyTotal1)
        Me.fra_Chiller1.Controls.Add(Me.txt_HoursTotal1)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1090)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1090)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1090)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1090)
        Me.fra_Chiller1.Controls.Add(Me.Label2)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1100)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1100)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1100)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1100)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1070)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1070)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1070)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1070)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1080)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1080)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1080)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1080)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1060)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1060)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1060)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1060)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1040)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1040)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1040)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1040)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1050)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1050)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1050)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1050)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1030)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1030)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1030)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1030)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1010)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1010)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1010)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1010)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1020)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1020)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1020)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1020)
        Me.fra_Chiller1.Controls.Add(Me.txt_Energy1000)
        Me.fra_Chiller1.Controls.Add(Me.txt_Power1000)
        Me.fra_Chiller1.Controls.Add(Me.txt_Hours1000)
        Me.fra_Chiller1.Controls.Add(Me.txt_Eff1000)
        Me.fra_Chiller1.Controls.Add(Me.Label3)
        Me.fra_Chiller1.Controls.Add(Me.Label4)
        Me.fra_Chiller1.Controls.Add(Me.Label5)
        Me.fra_Chiller1.Controls.Add(Me.Label6)
        Me.fra_Chiller1.Location = New System.Drawing.Point(12, 139)
        Me.fra_Chiller1.Name = "fra_Chiller1"
        Me.fra_Chiller1.Size = New System.Drawing.Size(778, 107)
        Me.fra_Chiller1.TabIndex = 1
        Me.fra_Chiller1.TabStop = False
        Me.fra_Chiller1.Text = "Chiller 2"
        '
        'txt_EnergyTotal1
        '
        Me.txt_EnergyTotal1.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal1.Location = New System.Drawing.Point(699, 79)
        Me.txt_EnergyTotal1.Name = "txt_EnergyTotal1"
        Me.txt_EnergyTotal1.ReadOnly = True
        Me.txt_EnergyTotal1.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal1.TabIndex = 50
        Me.txt_EnergyTotal1.TabStop = False
        Me.txt_EnergyTotal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HoursTotal1
        '
        Me.txt_HoursTotal1.BackColor = System.Drawing.Color.White
        Me.txt_HoursTotal1.Location = New System.Drawing.Point(699, 39)
        Me.txt_HoursTotal1.Name = "txt_HoursTotal1"
        Me.txt_HoursTotal1.ReadOnly = True
        Me.txt_HoursTotal1.Size = New System.Drawing.Size(66, 20)
        Me.txt_HoursTotal1.TabIndex = 49
        Me.txt_HoursTotal1.TabStop = False
        Me.txt_HoursTotal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1090
        '
        Me.txt_Energy1090.BackColor = System.Drawing.Color.White
        Me.txt_Energy1090.Location = New System.Drawing.Point(582, 79)
        Me.txt_Energy1090.Name = "txt_Energy1090"
        Me.txt_Energy1090.ReadOnly = True
        Me.txt_Energy1090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1090.TabIndex = 47
        Me.txt_Energy1090.TabStop = False
        Me.txt_Energy1090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1090
        '
        Me.txt_Power1090.BackColor = System.Drawing.Color.White
        Me.txt_Power1090.Location = New System.Drawing.Point(582, 59)
        Me.txt_Power1090.Name = "txt_Power1090"
        Me.txt_Power1090.ReadOnly = True
        Me.txt_Power1090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1090.TabIndex = 46
        Me.txt_Power1090.TabStop = False
        Me.txt_Power1090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1090
        '
        Me.txt_Hours1090.BackColor = System.Drawing.Color.White
        Me.txt_Hours1090.Location = New System.Drawing.Point(582, 39)
        Me.txt_Hours1090.Name = "txt_Hours1090"
        Me.txt_Hours1090.ReadOnly = True
        Me.txt_Hours1090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1090.TabIndex = 45
        Me.txt_Hours1090.TabStop = False
        Me.txt_Hours1090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1090
        '
        Me.txt_Eff1090.BackColor = System.Drawing.Color.White
        Me.txt_Eff1090.Location = New System.Drawing.Point(582, 19)
        Me.txt_Eff1090.Name = "txt_Eff1090"
        Me.txt_Eff1090.ReadOnly = True
        Me.txt_Eff1090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1090.TabIndex = 44
        Me.txt_Eff1090.TabStop = False
        Me.txt_Eff1090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(87, -16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Label2"
        '
        'txt_Energy1100
        '
        Me.txt_Energy1100.BackColor = System.Drawing.Color.White
        Me.txt_Energy1100.Location = New System.Drawing.Point(637, 79)
        Me.txt_Energy1100.Name = "txt_Energy1100"
        Me.txt_Energy1100.ReadOnly = True
        Me.txt_Energy1100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1100.TabIndex = 43
        Me.txt_Energy1100.TabStop = False
        Me.txt_Energy1100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1100
        '
        Me.txt_Power1100.BackColor = System.Drawing.Color.White
        Me.txt_Power1100.Location = New System.Drawing.Point(637, 59)
        Me.txt_Power1100.Name = "txt_Power1100"
        Me.txt_Power1100.ReadOnly = True
        Me.txt_Power1100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1100.TabIndex = 42
        Me.txt_Power1100.TabStop = False
        Me.txt_Power1100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1100
        '
        Me.txt_Hours1100.BackColor = System.Drawing.Color.White
        Me.txt_Hours1100.Location = New System.Drawing.Point(637, 39)
        Me.txt_Hours1100.Name = "txt_Hours1100"
        Me.txt_Hours1100.ReadOnly = True
        Me.txt_Hours1100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1100.TabIndex = 41
        Me.txt_Hours1100.TabStop = False
        Me.txt_Hours1100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1100
        '
        Me.txt_Eff1100.BackColor = System.Drawing.Color.White
        Me.txt_Eff1100.Location = New System.Drawing.Point(637, 19)
        Me.txt_Eff1100.Name = "txt_Eff1100"
        Me.txt_Eff1100.ReadOnly = True
        Me.txt_Eff1100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1100.TabIndex = 40
        Me.txt_Eff1100.TabStop = False
        Me.txt_Eff1100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1070
        '
        Me.txt_Energy1070.BackColor = System.Drawing.Color.White
        Me.txt_Energy1070.Location = New System.Drawing.Point(472, 79)
        Me.txt_Energy1070.Name = "txt_Energy1070"
        Me.txt_Energy1070.ReadOnly = True
        Me.txt_Energy1070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1070.TabIndex = 39
        Me.txt_Energy1070.TabStop = False
        Me.txt_Energy1070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1070
        '
        Me.txt_Power1070.BackColor = System.Drawing.Color.White
        Me.txt_Power1070.Location = New System.Drawing.Point(472, 59)
        Me.txt_Power1070.Name = "txt_Power1070"
        Me.txt_Power1070.ReadOnly = True
        Me.txt_Power1070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1070.TabIndex = 38
        Me.txt_Power1070.TabStop = False
        Me.txt_Power1070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1070
        '
        Me.txt_Hours1070.BackColor = System.Drawing.Color.White
        Me.txt_Hours1070.Location = New System.Drawing.Point(472, 39)
        Me.txt_Hours1070.Name = "txt_Hours1070"
        Me.txt_Hours1070.ReadOnly = True
        Me.txt_Hours1070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1070.TabIndex = 37
        Me.txt_Hours1070.TabStop = False
        Me.txt_Hours1070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1070
        '
        Me.txt_Eff1070.BackColor = System.Drawing.Color.White
        Me.txt_Eff1070.Location = New System.Drawing.Point(472, 19)
        Me.txt_Eff1070.Name = "txt_Eff1070"
        Me.txt_Eff1070.ReadOnly = True
        Me.txt_Eff1070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1070.TabIndex = 36
        Me.txt_Eff1070.TabStop = False
        Me.txt_Eff1070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1080
        '
        Me.txt_Energy1080.BackColor = System.Drawing.Color.White
        Me.txt_Energy1080.Location = New System.Drawing.Point(527, 79)
        Me.txt_Energy1080.Name = "txt_Energy1080"
        Me.txt_Energy1080.ReadOnly = True
        Me.txt_Energy1080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1080.TabIndex = 35
        Me.txt_Energy1080.TabStop = False
        Me.txt_Energy1080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1080
        '
        Me.txt_Power1080.BackColor = System.Drawing.Color.White
        Me.txt_Power1080.Location = New System.Drawing.Point(527, 59)
        Me.txt_Power1080.Name = "txt_Power1080"
        Me.txt_Power1080.ReadOnly = True
        Me.txt_Power1080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1080.TabIndex = 34
        Me.txt_Power1080.TabStop = False
        Me.txt_Power1080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1080
        '
        Me.txt_Hours1080.BackColor = System.Drawing.Color.White
        Me.txt_Hours1080.Location = New System.Drawing.Point(527, 39)
        Me.txt_Hours1080.Name = "txt_Hours1080"
        Me.txt_Hours1080.ReadOnly = True
        Me.txt_Hours1080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1080.TabIndex = 33
        Me.txt_Hours1080.TabStop = False
        Me.txt_Hours1080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1080
        '
        Me.txt_Eff1080.BackColor = System.Drawing.Color.White
        Me.txt_Eff1080.Location = New System.Drawing.Point(527, 19)
        Me.txt_Eff1080.Name = "txt_Eff1080"
        Me.txt_Eff1080.ReadOnly = True
        Me.txt_Eff1080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1080.TabIndex = 32
        Me.txt_Eff1080.TabStop = False
        Me.txt_Eff1080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1060
        '
        Me.txt_Energy1060.BackColor = System.Drawing.Color.White
        Me.txt_Energy1060.Location = New System.Drawing.Point(417, 79)
        Me.txt_Energy1060.Name = "txt_Energy1060"
        Me.txt_Energy1060.ReadOnly = True
        Me.txt_Energy1060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1060.TabIndex = 31
        Me.txt_Energy1060.TabStop = False
        Me.txt_Energy1060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1060
        '
        Me.txt_Power1060.BackColor = System.Drawing.Color.White
        Me.txt_Power1060.Location = New System.Drawing.Point(417, 59)
        Me.txt_Power1060.Name = "txt_Power1060"
        Me.txt_Power1060.ReadOnly = True
        Me.txt_Power1060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1060.TabIndex = 30
        Me.txt_Power1060.TabStop = False
        Me.txt_Power1060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1060
        '
        Me.txt_Hours1060.BackColor = System.Drawing.Color.White
        Me.txt_Hours1060.Location = New System.Drawing.Point(417, 39)
        Me.txt_Hours1060.Name = "txt_Hours1060"
        Me.txt_Hours1060.ReadOnly = True
        Me.txt_Hours1060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1060.TabIndex = 29
        Me.txt_Hours1060.TabStop = False
        Me.txt_Hours1060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1060
        '
        Me.txt_Eff1060.BackColor = System.Drawing.Color.White
        Me.txt_Eff1060.Location = New System.Drawing.Point(417, 19)
        Me.txt_Eff1060.Name = "txt_Eff1060"
        Me.txt_Eff1060.ReadOnly = True
        Me.txt_Eff1060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1060.TabIndex = 28
        Me.txt_Eff1060.TabStop = False
        Me.txt_Eff1060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1040
        '
        Me.txt_Energy1040.BackColor = System.Drawing.Color.White
        Me.txt_Energy1040.Location = New System.Drawing.Point(307, 79)
        Me.txt_Energy1040.Name = "txt_Energy1040"
        Me.txt_Energy1040.ReadOnly = True
        Me.txt_Energy1040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1040.TabIndex = 27
        Me.txt_Energy1040.TabStop = False
        Me.txt_Energy1040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1040
        '
        Me.txt_Power1040.BackColor = System.Drawing.Color.White
        Me.txt_Power1040.Location = New System.Drawing.Point(307, 59)
        Me.txt_Power1040.Name = "txt_Power1040"
        Me.txt_Power1040.ReadOnly = True
        Me.txt_Power1040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1040.TabIndex = 26
        Me.txt_Power1040.TabStop = False
        Me.txt_Power1040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1040
        '
        Me.txt_Hours1040.BackColor = System.Drawing.Color.White
        Me.txt_Hours1040.Location = New System.Drawing.Point(307, 39)
        Me.txt_Hours1040.Name = "txt_Hours1040"
        Me.txt_Hours1040.ReadOnly = True
        Me.txt_Hours1040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1040.TabIndex = 25
        Me.txt_Hours1040.TabStop = False
        Me.txt_Hours1040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1040
        '
        Me.txt_Eff1040.BackColor = System.Drawing.Color.White
        Me.txt_Eff1040.Location = New System.Drawing.Point(307, 19)
        Me.txt_Eff1040.Name = "txt_Eff1040"
        Me.txt_Eff1040.ReadOnly = True
        Me.txt_Eff1040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1040.TabIndex = 24
        Me.txt_Eff1040.TabStop = False
        Me.txt_Eff1040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1050
        '
        Me.txt_Energy1050.BackColor = System.Drawing.Color.White
        Me.txt_Energy1050.Location = New System.Drawing.Point(362, 79)
        Me.txt_Energy1050.Name = "txt_Energy1050"
        Me.txt_Energy1050.ReadOnly = True
        Me.txt_Energy1050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1050.TabIndex = 23
        Me.txt_Energy1050.TabStop = False
        Me.txt_Energy1050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1050
        '
        Me.txt_Power1050.BackColor = System.Drawing.Color.White
        Me.txt_Power1050.Location = New System.Drawing.Point(362, 59)
        Me.txt_Power1050.Name = "txt_Power1050"
        Me.txt_Power1050.ReadOnly = True
        Me.txt_Power1050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1050.TabIndex = 22
        Me.txt_Power1050.TabStop = False
        Me.txt_Power1050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1050
        '
        Me.txt_Hours1050.BackColor = System.Drawing.Color.White
        Me.txt_Hours1050.Location = New System.Drawing.Point(362, 39)
        Me.txt_Hours1050.Name = "txt_Hours1050"
        Me.txt_Hours1050.ReadOnly = True
        Me.txt_Hours1050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1050.TabIndex = 21
        Me.txt_Hours1050.TabStop = False
        Me.txt_Hours1050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1050
        '
        Me.txt_Eff1050.BackColor = System.Drawing.Color.White
        Me.txt_Eff1050.Location = New System.Drawing.Point(362, 19)
        Me.txt_Eff1050.Name = "txt_Eff1050"
        Me.txt_Eff1050.ReadOnly = True
        Me.txt_Eff1050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1050.TabIndex = 20
        Me.txt_Eff1050.TabStop = False
        Me.txt_Eff1050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1030
        '
        Me.txt_Energy1030.BackColor = System.Drawing.Color.White
        Me.txt_Energy1030.Location = New System.Drawing.Point(252, 79)
        Me.txt_Energy1030.Name = "txt_Energy1030"
        Me.txt_Energy1030.ReadOnly = True
        Me.txt_Energy1030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1030.TabIndex = 19
        Me.txt_Energy1030.TabStop = False
        Me.txt_Energy1030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1030
        '
        Me.txt_Power1030.BackColor = System.Drawing.Color.White
        Me.txt_Power1030.Location = New System.Drawing.Point(252, 59)
        Me.txt_Power1030.Name = "txt_Power1030"
        Me.txt_Power1030.ReadOnly = True
        Me.txt_Power1030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1030.TabIndex = 18
        Me.txt_Power1030.TabStop = False
        Me.txt_Power1030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1030
        '
        Me.txt_Hours1030.BackColor = System.Drawing.Color.White
        Me.txt_Hours1030.Location = New System.Drawing.Point(252, 39)
        Me.txt_Hours1030.Name = "txt_Hours1030"
        Me.txt_Hours1030.ReadOnly = True
        Me.txt_Hours1030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1030.TabIndex = 17
        Me.txt_Hours1030.TabStop = False
        Me.txt_Hours1030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1030
        '
        Me.txt_Eff1030.BackColor = System.Drawing.Color.White
        Me.txt_Eff1030.Location = New System.Drawing.Point(252, 19)
        Me.txt_Eff1030.Name = "txt_Eff1030"
        Me.txt_Eff1030.ReadOnly = True
        Me.txt_Eff1030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1030.TabIndex = 16
        Me.txt_Eff1030.TabStop = False
        Me.txt_Eff1030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1010
        '
        Me.txt_Energy1010.BackColor = System.Drawing.Color.White
        Me.txt_Energy1010.Location = New System.Drawing.Point(142, 79)
        Me.txt_Energy1010.Name = "txt_Energy1010"
        Me.txt_Energy1010.ReadOnly = True
        Me.txt_Energy1010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1010.TabIndex = 15
        Me.txt_Energy1010.TabStop = False
        Me.txt_Energy1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1010
        '
        Me.txt_Power1010.BackColor = System.Drawing.Color.White
        Me.txt_Power1010.Location = New System.Drawing.Point(142, 59)
        Me.txt_Power1010.Name = "txt_Power1010"
        Me.txt_Power1010.ReadOnly = True
        Me.txt_Power1010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1010.TabIndex = 14
        Me.txt_Power1010.TabStop = False
        Me.txt_Power1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1010
        '
        Me.txt_Hours1010.BackColor = System.Drawing.Color.White
        Me.txt_Hours1010.Location = New System.Drawing.Point(142, 39)
        Me.txt_Hours1010.Name = "txt_Hours1010"
        Me.txt_Hours1010.ReadOnly = True
        Me.txt_Hours1010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1010.TabIndex = 13
        Me.txt_Hours1010.TabStop = False
        Me.txt_Hours1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1010
        '
        Me.txt_Eff1010.BackColor = System.Drawing.Color.White
        Me.txt_Eff1010.Location = New System.Drawing.Point(142, 19)
        Me.txt_Eff1010.Name = "txt_Eff1010"
        Me.txt_Eff1010.ReadOnly = True
        Me.txt_Eff1010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1010.TabIndex = 12
        Me.txt_Eff1010.TabStop = False
        Me.txt_Eff1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1020
        '
        Me.txt_Energy1020.BackColor = System.Drawing.Color.White
        Me.txt_Energy1020.Location = New System.Drawing.Point(197, 79)
        Me.txt_Energy1020.Name = "txt_Energy1020"
        Me.txt_Energy1020.ReadOnly = True
        Me.txt_Energy1020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1020.TabIndex = 11
        Me.txt_Energy1020.TabStop = False
        Me.txt_Energy1020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1020
        '
        Me.txt_Power1020.BackColor = System.Drawing.Color.White
        Me.txt_Power1020.Location = New System.Drawing.Point(197, 59)
        Me.txt_Power1020.Name = "txt_Power1020"
        Me.txt_Power1020.ReadOnly = True
        Me.txt_Power1020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1020.TabIndex = 10
        Me.txt_Power1020.TabStop = False
        Me.txt_Power1020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1020
        '
        Me.txt_Hours1020.BackColor = System.Drawing.Color.White
        Me.txt_Hours1020.Location = New System.Drawing.Point(197, 39)
        Me.txt_Hours1020.Name = "txt_Hours1020"
        Me.txt_Hours1020.ReadOnly = True
        Me.txt_Hours1020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1020.TabIndex = 9
        Me.txt_Hours1020.TabStop = False
        Me.txt_Hours1020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1020
        '
        Me.txt_Eff1020.BackColor = System.Drawing.Color.White
        Me.txt_Eff1020.Location = New System.Drawing.Point(197, 19)
        Me.txt_Eff1020.Name = "txt_Eff1020"
        Me.txt_Eff1020.ReadOnly = True
        Me.txt_Eff1020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1020.TabIndex = 8
        Me.txt_Eff1020.TabStop = False
        Me.txt_Eff1020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy1000
        '
        Me.txt_Energy1000.BackColor = System.Drawing.Color.White
        Me.txt_Energy1000.Location = New System.Drawing.Point(87, 79)
        Me.txt_Energy1000.Name = "txt_Energy1000"
        Me.txt_Energy1000.ReadOnly = True
        Me.txt_Energy1000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy1000.TabIndex = 7
        Me.txt_Energy1000.TabStop = False
        Me.txt_Energy1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power1000
        '
        Me.txt_Power1000.BackColor = System.Drawing.Color.White
        Me.txt_Power1000.Location = New System.Drawing.Point(87, 59)
        Me.txt_Power1000.Name = "txt_Power1000"
        Me.txt_Power1000.ReadOnly = True
        Me.txt_Power1000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power1000.TabIndex = 6
        Me.txt_Power1000.TabStop = False
        Me.txt_Power1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours1000
        '
        Me.txt_Hours1000.BackColor = System.Drawing.Color.White
        Me.txt_Hours1000.Location = New System.Drawing.Point(87, 39)
        Me.txt_Hours1000.Name = "txt_Hours1000"
        Me.txt_Hours1000.ReadOnly = True
        Me.txt_Hours1000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours1000.TabIndex = 5
        Me.txt_Hours1000.TabStop = False
        Me.txt_Hours1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff1000
        '
        Me.txt_Eff1000.BackColor = System.Drawing.Color.White
        Me.txt_Eff1000.Location = New System.Drawing.Point(87, 19)
        Me.txt_Eff1000.Name = "txt_Eff1000"
        Me.txt_Eff1000.ReadOnly = True
        Me.txt_Eff1000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff1000.TabIndex = 4
        Me.txt_Eff1000.TabStop = False
        Me.txt_Eff1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Energy [kWh]:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Hours:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Power [kW]:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "[kW/ton]:"
        '
        'fra_Chiller2
        '
        Me.fra_Chiller2.Controls.Add(Me.txt_EnergyTotal2)
        Me.fra_Chiller2.Controls.Add(Me.txt_HoursTotal2)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2090)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2090)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2090)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2090)
        Me.fra_Chiller2.Controls.Add(Me.Label7)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2100)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2100)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2100)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2100)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2070)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2070)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2070)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2070)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2080)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2080)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2080)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2080)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2060)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2060)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2060)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2060)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2040)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2040)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2040)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2040)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2050)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2050)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2050)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2050)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2030)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2030)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2030)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2030)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2010)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2010)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2010)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2010)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2020)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2020)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2020)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2020)
        Me.fra_Chiller2.Controls.Add(Me.txt_Energy2000)
        Me.fra_Chiller2.Controls.Add(Me.txt_Power2000)
        Me.fra_Chiller2.Controls.Add(Me.txt_Hours2000)
        Me.fra_Chiller2.Controls.Add(Me.txt_Eff2000)
        Me.fra_Chiller2.Controls.Add(Me.Label8)
        Me.fra_Chiller2.Controls.Add(Me.Label9)
        Me.fra_Chiller2.Controls.Add(Me.Label10)
        Me.fra_Chiller2.Controls.Add(Me.Label11)
        Me.fra_Chiller2.Location = New System.Drawing.Point(12, 252)
        Me.fra_Chiller2.Name = "fra_Chiller2"
        Me.fra_Chiller2.Size = New System.Drawing.Size(778, 107)
        Me.fra_Chiller2.TabIndex = 2
        Me.fra_Chiller2.TabStop = False
        Me.fra_Chiller2.Text = "Chiller 3"
        '
        'txt_EnergyTotal2
        '
        Me.txt_EnergyTotal2.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal2.Location = New System.Drawing.Point(699, 79)
        Me.txt_EnergyTotal2.Name = "txt_EnergyTotal2"
        Me.txt_EnergyTotal2.ReadOnly = True
        Me.txt_EnergyTotal2.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal2.TabIndex = 50
        Me.txt_EnergyTotal2.TabStop = False
        Me.txt_EnergyTotal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HoursTotal2
        '
        Me.txt_HoursTotal2.BackColor = System.Drawing.Color.White
        Me.txt_HoursTotal2.Location = New System.Drawing.Point(699, 39)
        Me.txt_HoursTotal2.Name = "txt_HoursTotal2"
        Me.txt_HoursTotal2.ReadOnly = True
        Me.txt_HoursTotal2.Size = New System.Drawing.Size(66, 20)
        Me.txt_HoursTotal2.TabIndex = 49
        Me.txt_HoursTotal2.TabStop = False
        Me.txt_HoursTotal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2090
        '
        Me.txt_Energy2090.BackColor = System.Drawing.Color.White
        Me.txt_Energy2090.Location = New System.Drawing.Point(582, 79)
        Me.txt_Energy2090.Name = "txt_Energy2090"
        Me.txt_Energy2090.ReadOnly = True
        Me.txt_Energy2090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2090.TabIndex = 47
        Me.txt_Energy2090.TabStop = False
        Me.txt_Energy2090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2090
        '
        Me.txt_Power2090.BackColor = System.Drawing.Color.White
        Me.txt_Power2090.Location = New System.Drawing.Point(582, 59)
        Me.txt_Power2090.Name = "txt_Power2090"
        Me.txt_Power2090.ReadOnly = True
        Me.txt_Power2090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2090.TabIndex = 46
        Me.txt_Power2090.TabStop = False
        Me.txt_Power2090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2090
        '
        Me.txt_Hours2090.BackColor = System.Drawing.Color.White
        Me.txt_Hours2090.Location = New System.Drawing.Point(582, 39)
        Me.txt_Hours2090.Name = "txt_Hours2090"
        Me.txt_Hours2090.ReadOnly = True
        Me.txt_Hours2090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2090.TabIndex = 45
        Me.txt_Hours2090.TabStop = False
        Me.txt_Hours2090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2090
        '
        Me.txt_Eff2090.BackColor = System.Drawing.Color.White
        Me.txt_Eff2090.Location = New System.Drawing.Point(582, 19)
        Me.txt_Eff2090.Name = "txt_Eff2090"
        Me.txt_Eff2090.ReadOnly = True
        Me.txt_Eff2090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2090.TabIndex = 44
        Me.txt_Eff2090.TabStop = False
        Me.txt_Eff2090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(87, -16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Label7"
        '
        'txt_Energy2100
        '
        Me.txt_Energy2100.BackColor = System.Drawing.Color.White
        Me.txt_Energy2100.Location = New System.Drawing.Point(637, 79)
        Me.txt_Energy2100.Name = "txt_Energy2100"
        Me.txt_Energy2100.ReadOnly = True
        Me.txt_Energy2100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2100.TabIndex = 43
        Me.txt_Energy2100.TabStop = False
        Me.txt_Energy2100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2100
        '
        Me.txt_Power2100.BackColor = System.Drawing.Color.White
        Me.txt_Power2100.Location = New System.Drawing.Point(637, 59)
        Me.txt_Power2100.Name = "txt_Power2100"
        Me.txt_Power2100.ReadOnly = True
        Me.txt_Power2100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2100.TabIndex = 42
        Me.txt_Power2100.TabStop = False
        Me.txt_Power2100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2100
        '
        Me.txt_Hours2100.BackColor = System.Drawing.Color.White
        Me.txt_Hours2100.Location = New System.Drawing.Point(637, 39)
        Me.txt_Hours2100.Name = "txt_Hours2100"
        Me.txt_Hours2100.ReadOnly = True
        Me.txt_Hours2100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2100.TabIndex = 41
        Me.txt_Hours2100.TabStop = False
        Me.txt_Hours2100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2100
        '
        Me.txt_Eff2100.BackColor = System.Drawing.Color.White
        Me.txt_Eff2100.Location = New System.Drawing.Point(637, 19)
        Me.txt_Eff2100.Name = "txt_Eff2100"
        Me.txt_Eff2100.ReadOnly = True
        Me.txt_Eff2100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2100.TabIndex = 40
        Me.txt_Eff2100.TabStop = False
        Me.txt_Eff2100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2070
        '
        Me.txt_Energy2070.BackColor = System.Drawing.Color.White
        Me.txt_Energy2070.Location = New System.Drawing.Point(472, 79)
        Me.txt_Energy2070.Name = "txt_Energy2070"
        Me.txt_Energy2070.ReadOnly = True
        Me.txt_Energy2070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2070.TabIndex = 39
        Me.txt_Energy2070.TabStop = False
        Me.txt_Energy2070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2070
        '
        Me.txt_Power2070.BackColor = System.Drawing.Color.White
        Me.txt_Power2070.Location = New System.Drawing.Point(472, 59)
        Me.txt_Power2070.Name = "txt_Power2070"
        Me.txt_Power2070.ReadOnly = True
        Me.txt_Power2070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2070.TabIndex = 38
        Me.txt_Power2070.TabStop = False
        Me.txt_Power2070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2070
        '
        Me.txt_Hours2070.BackColor = System.Drawing.Color.White
        Me.txt_Hours2070.Location = New System.Drawing.Point(472, 39)
        Me.txt_Hours2070.Name = "txt_Hours2070"
        Me.txt_Hours2070.ReadOnly = True
        Me.txt_Hours2070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2070.TabIndex = 37
        Me.txt_Hours2070.TabStop = False
        Me.txt_Hours2070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2070
        '
        Me.txt_Eff2070.BackColor = System.Drawing.Color.White
        Me.txt_Eff2070.Location = New System.Drawing.Point(472, 19)
        Me.txt_Eff2070.Name = "txt_Eff2070"
        Me.txt_Eff2070.ReadOnly = True
        Me.txt_Eff2070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2070.TabIndex = 36
        Me.txt_Eff2070.TabStop = False
        Me.txt_Eff2070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2080
        '
        Me.txt_Energy2080.BackColor = System.Drawing.Color.White
        Me.txt_Energy2080.Location = New System.Drawing.Point(527, 79)
        Me.txt_Energy2080.Name = "txt_Energy2080"
        Me.txt_Energy2080.ReadOnly = True
        Me.txt_Energy2080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2080.TabIndex = 35
        Me.txt_Energy2080.TabStop = False
        Me.txt_Energy2080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2080
        '
        Me.txt_Power2080.BackColor = System.Drawing.Color.White
        Me.txt_Power2080.Location = New System.Drawing.Point(527, 59)
        Me.txt_Power2080.Name = "txt_Power2080"
        Me.txt_Power2080.ReadOnly = True
        Me.txt_Power2080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2080.TabIndex = 34
        Me.txt_Power2080.TabStop = False
        Me.txt_Power2080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2080
        '
        Me.txt_Hours2080.BackColor = System.Drawing.Color.White
        Me.txt_Hours2080.Location = New System.Drawing.Point(527, 39)
        Me.txt_Hours2080.Name = "txt_Hours2080"
        Me.txt_Hours2080.ReadOnly = True
        Me.txt_Hours2080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2080.TabIndex = 33
        Me.txt_Hours2080.TabStop = False
        Me.txt_Hours2080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2080
        '
        Me.txt_Eff2080.BackColor = System.Drawing.Color.White
        Me.txt_Eff2080.Location = New System.Drawing.Point(527, 19)
        Me.txt_Eff2080.Name = "txt_Eff2080"
        Me.txt_Eff2080.ReadOnly = True
        Me.txt_Eff2080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2080.TabIndex = 32
        Me.txt_Eff2080.TabStop = False
        Me.txt_Eff2080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2060
        '
        Me.txt_Energy2060.BackColor = System.Drawing.Color.White
        Me.txt_Energy2060.Location = New System.Drawing.Point(417, 79)
        Me.txt_Energy2060.Name = "txt_Energy2060"
        Me.txt_Energy2060.ReadOnly = True
        Me.txt_Energy2060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2060.TabIndex = 31
        Me.txt_Energy2060.TabStop = False
        Me.txt_Energy2060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2060
        '
        Me.txt_Power2060.BackColor = System.Drawing.Color.White
        Me.txt_Power2060.Location = New System.Drawing.Point(417, 59)
        Me.txt_Power2060.Name = "txt_Power2060"
        Me.txt_Power2060.ReadOnly = True
        Me.txt_Power2060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2060.TabIndex = 30
        Me.txt_Power2060.TabStop = False
        Me.txt_Power2060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2060
        '
        Me.txt_Hours2060.BackColor = System.Drawing.Color.White
        Me.txt_Hours2060.Location = New System.Drawing.Point(417, 39)
        Me.txt_Hours2060.Name = "txt_Hours2060"
        Me.txt_Hours2060.ReadOnly = True
        Me.txt_Hours2060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2060.TabIndex = 29
        Me.txt_Hours2060.TabStop = False
        Me.txt_Hours2060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2060
        '
        Me.txt_Eff2060.BackColor = System.Drawing.Color.White
        Me.txt_Eff2060.Location = New System.Drawing.Point(417, 19)
        Me.txt_Eff2060.Name = "txt_Eff2060"
        Me.txt_Eff2060.ReadOnly = True
        Me.txt_Eff2060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2060.TabIndex = 28
        Me.txt_Eff2060.TabStop = False
        Me.txt_Eff2060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2040
        '
        Me.txt_Energy2040.BackColor = System.Drawing.Color.White
        Me.txt_Energy2040.Location = New System.Drawing.Point(307, 79)
        Me.txt_Energy2040.Name = "txt_Energy2040"
        Me.txt_Energy2040.ReadOnly = True
        Me.txt_Energy2040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2040.TabIndex = 27
        Me.txt_Energy2040.TabStop = False
        Me.txt_Energy2040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2040
        '
        Me.txt_Power2040.BackColor = System.Drawing.Color.White
        Me.txt_Power2040.Location = New System.Drawing.Point(307, 59)
        Me.txt_Power2040.Name = "txt_Power2040"
        Me.txt_Power2040.ReadOnly = True
        Me.txt_Power2040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2040.TabIndex = 26
        Me.txt_Power2040.TabStop = False
        Me.txt_Power2040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2040
        '
        Me.txt_Hours2040.BackColor = System.Drawing.Color.White
        Me.txt_Hours2040.Location = New System.Drawing.Point(307, 39)
        Me.txt_Hours2040.Name = "txt_Hours2040"
        Me.txt_Hours2040.ReadOnly = True
        Me.txt_Hours2040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2040.TabIndex = 25
        Me.txt_Hours2040.TabStop = False
        Me.txt_Hours2040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2040
        '
        Me.txt_Eff2040.BackColor = System.Drawing.Color.White
        Me.txt_Eff2040.Location = New System.Drawing.Point(307, 19)
        Me.txt_Eff2040.Name = "txt_Eff2040"
        Me.txt_Eff2040.ReadOnly = True
        Me.txt_Eff2040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2040.TabIndex = 24
        Me.txt_Eff2040.TabStop = False
        Me.txt_Eff2040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2050
        '
        Me.txt_Energy2050.BackColor = System.Drawing.Color.White
        Me.txt_Energy2050.Location = New System.Drawing.Point(362, 79)
        Me.txt_Energy2050.Name = "txt_Energy2050"
        Me.txt_Energy2050.ReadOnly = True
        Me.txt_Energy2050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2050.TabIndex = 23
        Me.txt_Energy2050.TabStop = False
        Me.txt_Energy2050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2050
        '
        Me.txt_Power2050.BackColor = System.Drawing.Color.White
        Me.txt_Power2050.Location = New System.Drawing.Point(362, 59)
        Me.txt_Power2050.Name = "txt_Power2050"
        Me.txt_Power2050.ReadOnly = True
        Me.txt_Power2050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2050.TabIndex = 22
        Me.txt_Power2050.TabStop = False
        Me.txt_Power2050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2050
        '
        Me.txt_Hours2050.BackColor = System.Drawing.Color.White
        Me.txt_Hours2050.Location = New System.Drawing.Point(362, 39)
        Me.txt_Hours2050.Name = "txt_Hours2050"
        Me.txt_Hours2050.ReadOnly = True
        Me.txt_Hours2050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2050.TabIndex = 21
        Me.txt_Hours2050.TabStop = False
        Me.txt_Hours2050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2050
        '
        Me.txt_Eff2050.BackColor = System.Drawing.Color.White
        Me.txt_Eff2050.Location = New System.Drawing.Point(362, 19)
        Me.txt_Eff2050.Name = "txt_Eff2050"
        Me.txt_Eff2050.ReadOnly = True
        Me.txt_Eff2050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2050.TabIndex = 20
        Me.txt_Eff2050.TabStop = False
        Me.txt_Eff2050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2030
        '
        Me.txt_Energy2030.BackColor = System.Drawing.Color.White
        Me.txt_Energy2030.Location = New System.Drawing.Point(252, 79)
        Me.txt_Energy2030.Name = "txt_Energy2030"
        Me.txt_Energy2030.ReadOnly = True
        Me.txt_Energy2030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2030.TabIndex = 19
        Me.txt_Energy2030.TabStop = False
        Me.txt_Energy2030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2030
        '
        Me.txt_Power2030.BackColor = System.Drawing.Color.White
        Me.txt_Power2030.Location = New System.Drawing.Point(252, 59)
        Me.txt_Power2030.Name = "txt_Power2030"
        Me.txt_Power2030.ReadOnly = True
        Me.txt_Power2030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2030.TabIndex = 18
        Me.txt_Power2030.TabStop = False
        Me.txt_Power2030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2030
        '
        Me.txt_Hours2030.BackColor = System.Drawing.Color.White
        Me.txt_Hours2030.Location = New System.Drawing.Point(252, 39)
        Me.txt_Hours2030.Name = "txt_Hours2030"
        Me.txt_Hours2030.ReadOnly = True
        Me.txt_Hours2030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2030.TabIndex = 17
        Me.txt_Hours2030.TabStop = False
        Me.txt_Hours2030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2030
        '
        Me.txt_Eff2030.BackColor = System.Drawing.Color.White
        Me.txt_Eff2030.Location = New System.Drawing.Point(252, 19)
        Me.txt_Eff2030.Name = "txt_Eff2030"
        Me.txt_Eff2030.ReadOnly = True
        Me.txt_Eff2030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2030.TabIndex = 16
        Me.txt_Eff2030.TabStop = False
        Me.txt_Eff2030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2010
        '
        Me.txt_Energy2010.BackColor = System.Drawing.Color.White
        Me.txt_Energy2010.Location = New System.Drawing.Point(142, 79)
        Me.txt_Energy2010.Name = "txt_Energy2010"
        Me.txt_Energy2010.ReadOnly = True
        Me.txt_Energy2010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2010.TabIndex = 15
        Me.txt_Energy2010.TabStop = False
        Me.txt_Energy2010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2010
        '
        Me.txt_Power2010.BackColor = System.Drawing.Color.White
        Me.txt_Power2010.Location = New System.Drawing.Point(142, 59)
        Me.txt_Power2010.Name = "txt_Power2010"
        Me.txt_Power2010.ReadOnly = True
        Me.txt_Power2010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2010.TabIndex = 14
        Me.txt_Power2010.TabStop = False
        Me.txt_Power2010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2010
        '
        Me.txt_Hours2010.BackColor = System.Drawing.Color.White
        Me.txt_Hours2010.Location = New System.Drawing.Point(142, 39)
        Me.txt_Hours2010.Name = "txt_Hours2010"
        Me.txt_Hours2010.ReadOnly = True
        Me.txt_Hours2010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2010.TabIndex = 13
        Me.txt_Hours2010.TabStop = False
        Me.txt_Hours2010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2010
        '
        Me.txt_Eff2010.BackColor = System.Drawing.Color.White
        Me.txt_Eff2010.Location = New System.Drawing.Point(142, 19)
        Me.txt_Eff2010.Name = "txt_Eff2010"
        Me.txt_Eff2010.ReadOnly = True
        Me.txt_Eff2010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2010.TabIndex = 12
        Me.txt_Eff2010.TabStop = False
        Me.txt_Eff2010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2020
        '
        Me.txt_Energy2020.BackColor = System.Drawing.Color.White
        Me.txt_Energy2020.Location = New System.Drawing.Point(197, 79)
        Me.txt_Energy2020.Name = "txt_Energy2020"
        Me.txt_Energy2020.ReadOnly = True
        Me.txt_Energy2020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2020.TabIndex = 11
        Me.txt_Energy2020.TabStop = False
        Me.txt_Energy2020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2020
        '
        Me.txt_Power2020.BackColor = System.Drawing.Color.White
        Me.txt_Power2020.Location = New System.Drawing.Point(197, 59)
        Me.txt_Power2020.Name = "txt_Power2020"
        Me.txt_Power2020.ReadOnly = True
        Me.txt_Power2020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2020.TabIndex = 10
        Me.txt_Power2020.TabStop = False
        Me.txt_Power2020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2020
        '
        Me.txt_Hours2020.BackColor = System.Drawing.Color.White
        Me.txt_Hours2020.Location = New System.Drawing.Point(197, 39)
        Me.txt_Hours2020.Name = "txt_Hours2020"
        Me.txt_Hours2020.ReadOnly = True
        Me.txt_Hours2020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2020.TabIndex = 9
        Me.txt_Hours2020.TabStop = False
        Me.txt_Hours2020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2020
        '
        Me.txt_Eff2020.BackColor = System.Drawing.Color.White
        Me.txt_Eff2020.Location = New System.Drawing.Point(197, 19)
        Me.txt_Eff2020.Name = "txt_Eff2020"
        Me.txt_Eff2020.ReadOnly = True
        Me.txt_Eff2020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2020.TabIndex = 8
        Me.txt_Eff2020.TabStop = False
        Me.txt_Eff2020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy2000
        '
        Me.txt_Energy2000.BackColor = System.Drawing.Color.White
        Me.txt_Energy2000.Location = New System.Drawing.Point(87, 79)
        Me.txt_Energy2000.Name = "txt_Energy2000"
        Me.txt_Energy2000.ReadOnly = True
        Me.txt_Energy2000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy2000.TabIndex = 7
        Me.txt_Energy2000.TabStop = False
        Me.txt_Energy2000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power2000
        '
        Me.txt_Power2000.BackColor = System.Drawing.Color.White
        Me.txt_Power2000.Location = New System.Drawing.Point(87, 59)
        Me.txt_Power2000.Name = "txt_Power2000"
        Me.txt_Power2000.ReadOnly = True
        Me.txt_Power2000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power2000.TabIndex = 6
        Me.txt_Power2000.TabStop = False
        Me.txt_Power2000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours2000
        '
        Me.txt_Hours2000.BackColor = System.Drawing.Color.White
        Me.txt_Hours2000.Location = New System.Drawing.Point(87, 39)
        Me.txt_Hours2000.Name = "txt_Hours2000"
        Me.txt_Hours2000.ReadOnly = True
        Me.txt_Hours2000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours2000.TabIndex = 5
        Me.txt_Hours2000.TabStop = False
        Me.txt_Hours2000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff2000
        '
        Me.txt_Eff2000.BackColor = System.Drawing.Color.White
        Me.txt_Eff2000.Location = New System.Drawing.Point(87, 19)
        Me.txt_Eff2000.Name = "txt_Eff2000"
        Me.txt_Eff2000.ReadOnly = True
        Me.txt_Eff2000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff2000.TabIndex = 4
        Me.txt_Eff2000.TabStop = False
        Me.txt_Eff2000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Energy [kWh]:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Hours:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Power [kW]:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "[kW/ton]:"
        '
        'fra_Chiller3
        '
        Me.fra_Chiller3.Controls.Add(Me.txt_EnergyTotal3)
        Me.fra_Chiller3.Controls.Add(Me.txt_HoursTotal3)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3090)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3090)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3090)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3090)
        Me.fra_Chiller3.Controls.Add(Me.Label12)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3100)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3100)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3100)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3100)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3070)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3070)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3070)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3070)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3080)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3080)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3080)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3080)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3060)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3060)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3060)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3060)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3040)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3040)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3040)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3040)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3050)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3050)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3050)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3050)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3030)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3030)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3030)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3030)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3010)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3010)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3010)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3010)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3020)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3020)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3020)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3020)
        Me.fra_Chiller3.Controls.Add(Me.txt_Energy3000)
        Me.fra_Chiller3.Controls.Add(Me.txt_Power3000)
        Me.fra_Chiller3.Controls.Add(Me.txt_Hours3000)
        Me.fra_Chiller3.Controls.Add(Me.txt_Eff3000)
        Me.fra_Chiller3.Controls.Add(Me.Label13)
        Me.fra_Chiller3.Controls.Add(Me.Label14)
        Me.fra_Chiller3.Controls.Add(Me.Label15)
        Me.fra_Chiller3.Controls.Add(Me.Label16)
        Me.fra_Chiller3.Location = New System.Drawing.Point(12, 365)
        Me.fra_Chiller3.Name = "fra_Chiller3"
        Me.fra_Chiller3.Size = New System.Drawing.Size(778, 107)
        Me.fra_Chiller3.TabIndex = 3
        Me.fra_Chiller3.TabStop = False
        Me.fra_Chiller3.Text = "Chiller 4"
        '
        'txt_EnergyTotal3
        '
        Me.txt_EnergyTotal3.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal3.Location = New System.Drawing.Point(699, 79)
        Me.txt_EnergyTotal3.Name = "txt_EnergyTotal3"
        Me.txt_EnergyTotal3.ReadOnly = True
        Me.txt_EnergyTotal3.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal3.TabIndex = 50
        Me.txt_EnergyTotal3.TabStop = False
        Me.txt_EnergyTotal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HoursTotal3
        '
        Me.txt_HoursTotal3.BackColor = System.Drawing.Color.White
        Me.txt_HoursTotal3.Location = New System.Drawing.Point(699, 39)
        Me.txt_HoursTotal3.Name = "txt_HoursTotal3"
        Me.txt_HoursTotal3.ReadOnly = True
        Me.txt_HoursTotal3.Size = New System.Drawing.Size(66, 20)
        Me.txt_HoursTotal3.TabIndex = 49
        Me.txt_HoursTotal3.TabStop = False
        Me.txt_HoursTotal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3090
        '
        Me.txt_Energy3090.BackColor = System.Drawing.Color.White
        Me.txt_Energy3090.Location = New System.Drawing.Point(582, 79)
        Me.txt_Energy3090.Name = "txt_Energy3090"
        Me.txt_Energy3090.ReadOnly = True
        Me.txt_Energy3090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3090.TabIndex = 47
        Me.txt_Energy3090.TabStop = False
        Me.txt_Energy3090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3090
        '
        Me.txt_Power3090.BackColor = System.Drawing.Color.White
        Me.txt_Power3090.Location = New System.Drawing.Point(582, 59)
        Me.txt_Power3090.Name = "txt_Power3090"
        Me.txt_Power3090.ReadOnly = True
        Me.txt_Power3090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3090.TabIndex = 46
        Me.txt_Power3090.TabStop = False
        Me.txt_Power3090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3090
        '
        Me.txt_Hours3090.BackColor = System.Drawing.Color.White
        Me.txt_Hours3090.Location = New System.Drawing.Point(582, 39)
        Me.txt_Hours3090.Name = "txt_Hours3090"
        Me.txt_Hours3090.ReadOnly = True
        Me.txt_Hours3090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3090.TabIndex = 45
        Me.txt_Hours3090.TabStop = False
        Me.txt_Hours3090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3090
        '
        Me.txt_Eff3090.BackColor = System.Drawing.Color.White
        Me.txt_Eff3090.Location = New System.Drawing.Point(582, 19)
        Me.txt_Eff3090.Name = "txt_Eff3090"
        Me.txt_Eff3090.ReadOnly = True
        Me.txt_Eff3090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3090.TabIndex = 44
        Me.txt_Eff3090.TabStop = False
        Me.txt_Eff3090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(87, -16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Label12"
        '
        'txt_Energy3100
        '
        Me.txt_Energy3100.BackColor = System.Drawing.Color.White
        Me.txt_Energy3100.Location = New System.Drawing.Point(637, 79)
        Me.txt_Energy3100.Name = "txt_Energy3100"
        Me.txt_Energy3100.ReadOnly = True
        Me.txt_Energy3100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3100.TabIndex = 43
        Me.txt_Energy3100.TabStop = False
        Me.txt_Energy3100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3100
        '
        Me.txt_Power3100.BackColor = System.Drawing.Color.White
        Me.txt_Power3100.Location = New System.Drawing.Point(637, 59)
        Me.txt_Power3100.Name = "txt_Power3100"
        Me.txt_Power3100.ReadOnly = True
        Me.txt_Power3100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3100.TabIndex = 42
        Me.txt_Power3100.TabStop = False
        Me.txt_Power3100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3100
        '
        Me.txt_Hours3100.BackColor = System.Drawing.Color.White
        Me.txt_Hours3100.Location = New System.Drawing.Point(637, 39)
        Me.txt_Hours3100.Name = "txt_Hours3100"
        Me.txt_Hours3100.ReadOnly = True
        Me.txt_Hours3100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3100.TabIndex = 41
        Me.txt_Hours3100.TabStop = False
        Me.txt_Hours3100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3100
        '
        Me.txt_Eff3100.BackColor = System.Drawing.Color.White
        Me.txt_Eff3100.Location = New System.Drawing.Point(637, 19)
        Me.txt_Eff3100.Name = "txt_Eff3100"
        Me.txt_Eff3100.ReadOnly = True
        Me.txt_Eff3100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3100.TabIndex = 40
        Me.txt_Eff3100.TabStop = False
        Me.txt_Eff3100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3070
        '
        Me.txt_Energy3070.BackColor = System.Drawing.Color.White
        Me.txt_Energy3070.Location = New System.Drawing.Point(472, 79)
        Me.txt_Energy3070.Name = "txt_Energy3070"
        Me.txt_Energy3070.ReadOnly = True
        Me.txt_Energy3070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3070.TabIndex = 39
        Me.txt_Energy3070.TabStop = False
        Me.txt_Energy3070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3070
        '
        Me.txt_Power3070.BackColor = System.Drawing.Color.White
        Me.txt_Power3070.Location = New System.Drawing.Point(472, 59)
        Me.txt_Power3070.Name = "txt_Power3070"
        Me.txt_Power3070.ReadOnly = True
        Me.txt_Power3070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3070.TabIndex = 38
        Me.txt_Power3070.TabStop = False
        Me.txt_Power3070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3070
        '
        Me.txt_Hours3070.BackColor = System.Drawing.Color.White
        Me.txt_Hours3070.Location = New System.Drawing.Point(472, 39)
        Me.txt_Hours3070.Name = "txt_Hours3070"
        Me.txt_Hours3070.ReadOnly = True
        Me.txt_Hours3070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3070.TabIndex = 37
        Me.txt_Hours3070.TabStop = False
        Me.txt_Hours3070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3070
        '
        Me.txt_Eff3070.BackColor = System.Drawing.Color.White
        Me.txt_Eff3070.Location = New System.Drawing.Point(472, 19)
        Me.txt_Eff3070.Name = "txt_Eff3070"
        Me.txt_Eff3070.ReadOnly = True
        Me.txt_Eff3070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3070.TabIndex = 36
        Me.txt_Eff3070.TabStop = False
        Me.txt_Eff3070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3080
        '
        Me.txt_Energy3080.BackColor = System.Drawing.Color.White
        Me.txt_Energy3080.Location = New System.Drawing.Point(527, 79)
        Me.txt_Energy3080.Name = "txt_Energy3080"
        Me.txt_Energy3080.ReadOnly = True
        Me.txt_Energy3080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3080.TabIndex = 35
        Me.txt_Energy3080.TabStop = False
        Me.txt_Energy3080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3080
        '
        Me.txt_Power3080.BackColor = System.Drawing.Color.White
        Me.txt_Power3080.Location = New System.Drawing.Point(527, 59)
        Me.txt_Power3080.Name = "txt_Power3080"
        Me.txt_Power3080.ReadOnly = True
        Me.txt_Power3080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3080.TabIndex = 34
        Me.txt_Power3080.TabStop = False
        Me.txt_Power3080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3080
        '
        Me.txt_Hours3080.BackColor = System.Drawing.Color.White
        Me.txt_Hours3080.Location = New System.Drawing.Point(527, 39)
        Me.txt_Hours3080.Name = "txt_Hours3080"
        Me.txt_Hours3080.ReadOnly = True
        Me.txt_Hours3080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3080.TabIndex = 33
        Me.txt_Hours3080.TabStop = False
        Me.txt_Hours3080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3080
        '
        Me.txt_Eff3080.BackColor = System.Drawing.Color.White
        Me.txt_Eff3080.Location = New System.Drawing.Point(527, 19)
        Me.txt_Eff3080.Name = "txt_Eff3080"
        Me.txt_Eff3080.ReadOnly = True
        Me.txt_Eff3080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3080.TabIndex = 32
        Me.txt_Eff3080.TabStop = False
        Me.txt_Eff3080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3060
        '
        Me.txt_Energy3060.BackColor = System.Drawing.Color.White
        Me.txt_Energy3060.Location = New System.Drawing.Point(417, 79)
        Me.txt_Energy3060.Name = "txt_Energy3060"
        Me.txt_Energy3060.ReadOnly = True
        Me.txt_Energy3060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3060.TabIndex = 31
        Me.txt_Energy3060.TabStop = False
        Me.txt_Energy3060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3060
        '
        Me.txt_Power3060.BackColor = System.Drawing.Color.White
        Me.txt_Power3060.Location = New System.Drawing.Point(417, 59)
        Me.txt_Power3060.Name = "txt_Power3060"
        Me.txt_Power3060.ReadOnly = True
        Me.txt_Power3060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3060.TabIndex = 30
        Me.txt_Power3060.TabStop = False
        Me.txt_Power3060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3060
        '
        Me.txt_Hours3060.BackColor = System.Drawing.Color.White
        Me.txt_Hours3060.Location = New System.Drawing.Point(417, 39)
        Me.txt_Hours3060.Name = "txt_Hours3060"
        Me.txt_Hours3060.ReadOnly = True
        Me.txt_Hours3060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3060.TabIndex = 29
        Me.txt_Hours3060.TabStop = False
        Me.txt_Hours3060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3060
        '
        Me.txt_Eff3060.BackColor = System.Drawing.Color.White
        Me.txt_Eff3060.Location = New System.Drawing.Point(417, 19)
        Me.txt_Eff3060.Name = "txt_Eff3060"
        Me.txt_Eff3060.ReadOnly = True
        Me.txt_Eff3060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3060.TabIndex = 28
        Me.txt_Eff3060.TabStop = False
        Me.txt_Eff3060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3040
        '
        Me.txt_Energy3040.BackColor = System.Drawing.Color.White
        Me.txt_Energy3040.Location = New System.Drawing.Point(307, 79)
        Me.txt_Energy3040.Name = "txt_Energy3040"
        Me.txt_Energy3040.ReadOnly = True
        Me.txt_Energy3040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3040.TabIndex = 27
        Me.txt_Energy3040.TabStop = False
        Me.txt_Energy3040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3040
        '
        Me.txt_Power3040.BackColor = System.Drawing.Color.White
        Me.txt_Power3040.Location = New System.Drawing.Point(307, 59)
        Me.txt_Power3040.Name = "txt_Power3040"
        Me.txt_Power3040.ReadOnly = True
        Me.txt_Power3040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3040.TabIndex = 26
        Me.txt_Power3040.TabStop = False
        Me.txt_Power3040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3040
        '
        Me.txt_Hours3040.BackColor = System.Drawing.Color.White
        Me.txt_Hours3040.Location = New System.Drawing.Point(307, 39)
        Me.txt_Hours3040.Name = "txt_Hours3040"
        Me.txt_Hours3040.ReadOnly = True
        Me.txt_Hours3040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3040.TabIndex = 25
        Me.txt_Hours3040.TabStop = False
        Me.txt_Hours3040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3040
        '
        Me.txt_Eff3040.BackColor = System.Drawing.Color.White
        Me.txt_Eff3040.Location = New System.Drawing.Point(307, 19)
        Me.txt_Eff3040.Name = "txt_Eff3040"
        Me.txt_Eff3040.ReadOnly = True
        Me.txt_Eff3040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3040.TabIndex = 24
        Me.txt_Eff3040.TabStop = False
        Me.txt_Eff3040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3050
        '
        Me.txt_Energy3050.BackColor = System.Drawing.Color.White
        Me.txt_Energy3050.Location = New System.Drawing.Point(362, 79)
        Me.txt_Energy3050.Name = "txt_Energy3050"
        Me.txt_Energy3050.ReadOnly = True
        Me.txt_Energy3050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3050.TabIndex = 23
        Me.txt_Energy3050.TabStop = False
        Me.txt_Energy3050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3050
        '
        Me.txt_Power3050.BackColor = System.Drawing.Color.White
        Me.txt_Power3050.Location = New System.Drawing.Point(362, 59)
        Me.txt_Power3050.Name = "txt_Power3050"
        Me.txt_Power3050.ReadOnly = True
        Me.txt_Power3050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3050.TabIndex = 22
        Me.txt_Power3050.TabStop = False
        Me.txt_Power3050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3050
        '
        Me.txt_Hours3050.BackColor = System.Drawing.Color.White
        Me.txt_Hours3050.Location = New System.Drawing.Point(362, 39)
        Me.txt_Hours3050.Name = "txt_Hours3050"
        Me.txt_Hours3050.ReadOnly = True
        Me.txt_Hours3050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3050.TabIndex = 21
        Me.txt_Hours3050.TabStop = False
        Me.txt_Hours3050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3050
        '
        Me.txt_Eff3050.BackColor = System.Drawing.Color.White
        Me.txt_Eff3050.Location = New System.Drawing.Point(362, 19)
        Me.txt_Eff3050.Name = "txt_Eff3050"
        Me.txt_Eff3050.ReadOnly = True
        Me.txt_Eff3050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3050.TabIndex = 20
        Me.txt_Eff3050.TabStop = False
        Me.txt_Eff3050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3030
        '
        Me.txt_Energy3030.BackColor = System.Drawing.Color.White
        Me.txt_Energy3030.Location = New System.Drawing.Point(252, 79)
        Me.txt_Energy3030.Name = "txt_Energy3030"
        Me.txt_Energy3030.ReadOnly = True
        Me.txt_Energy3030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3030.TabIndex = 19
        Me.txt_Energy3030.TabStop = False
        Me.txt_Energy3030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3030
        '
        Me.txt_Power3030.BackColor = System.Drawing.Color.White
        Me.txt_Power3030.Location = New System.Drawing.Point(252, 59)
        Me.txt_Power3030.Name = "txt_Power3030"
        Me.txt_Power3030.ReadOnly = True
        Me.txt_Power3030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3030.TabIndex = 18
        Me.txt_Power3030.TabStop = False
        Me.txt_Power3030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3030
        '
        Me.txt_Hours3030.BackColor = System.Drawing.Color.White
        Me.txt_Hours3030.Location = New System.Drawing.Point(252, 39)
        Me.txt_Hours3030.Name = "txt_Hours3030"
        Me.txt_Hours3030.ReadOnly = True
        Me.txt_Hours3030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3030.TabIndex = 17
        Me.txt_Hours3030.TabStop = False
        Me.txt_Hours3030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3030
        '
        Me.txt_Eff3030.BackColor = System.Drawing.Color.White
        Me.txt_Eff3030.Location = New System.Drawing.Point(252, 19)
        Me.txt_Eff3030.Name = "txt_Eff3030"
        Me.txt_Eff3030.ReadOnly = True
        Me.txt_Eff3030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3030.TabIndex = 16
        Me.txt_Eff3030.TabStop = False
        Me.txt_Eff3030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3010
        '
        Me.txt_Energy3010.BackColor = System.Drawing.Color.White
        Me.txt_Energy3010.Location = New System.Drawing.Point(142, 79)
        Me.txt_Energy3010.Name = "txt_Energy3010"
        Me.txt_Energy3010.ReadOnly = True
        Me.txt_Energy3010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3010.TabIndex = 15
        Me.txt_Energy3010.TabStop = False
        Me.txt_Energy3010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3010
        '
        Me.txt_Power3010.BackColor = System.Drawing.Color.White
        Me.txt_Power3010.Location = New System.Drawing.Point(142, 59)
        Me.txt_Power3010.Name = "txt_Power3010"
        Me.txt_Power3010.ReadOnly = True
        Me.txt_Power3010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3010.TabIndex = 14
        Me.txt_Power3010.TabStop = False
        Me.txt_Power3010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3010
        '
        Me.txt_Hours3010.BackColor = System.Drawing.Color.White
        Me.txt_Hours3010.Location = New System.Drawing.Point(142, 39)
        Me.txt_Hours3010.Name = "txt_Hours3010"
        Me.txt_Hours3010.ReadOnly = True
        Me.txt_Hours3010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3010.TabIndex = 13
        Me.txt_Hours3010.TabStop = False
        Me.txt_Hours3010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3010
        '
        Me.txt_Eff3010.BackColor = System.Drawing.Color.White
        Me.txt_Eff3010.Location = New System.Drawing.Point(142, 19)
        Me.txt_Eff3010.Name = "txt_Eff3010"
        Me.txt_Eff3010.ReadOnly = True
        Me.txt_Eff3010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3010.TabIndex = 12
        Me.txt_Eff3010.TabStop = False
        Me.txt_Eff3010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3020
        '
        Me.txt_Energy3020.BackColor = System.Drawing.Color.White
        Me.txt_Energy3020.Location = New System.Drawing.Point(197, 79)
        Me.txt_Energy3020.Name = "txt_Energy3020"
        Me.txt_Energy3020.ReadOnly = True
        Me.txt_Energy3020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3020.TabIndex = 11
        Me.txt_Energy3020.TabStop = False
        Me.txt_Energy3020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3020
        '
        Me.txt_Power3020.BackColor = System.Drawing.Color.White
        Me.txt_Power3020.Location = New System.Drawing.Point(197, 59)
        Me.txt_Power3020.Name = "txt_Power3020"
        Me.txt_Power3020.ReadOnly = True
        Me.txt_Power3020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3020.TabIndex = 10
        Me.txt_Power3020.TabStop = False
        Me.txt_Power3020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3020
        '
        Me.txt_Hours3020.BackColor = System.Drawing.Color.White
        Me.txt_Hours3020.Location = New System.Drawing.Point(197, 39)
        Me.txt_Hours3020.Name = "txt_Hours3020"
        Me.txt_Hours3020.ReadOnly = True
        Me.txt_Hours3020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3020.TabIndex = 9
        Me.txt_Hours3020.TabStop = False
        Me.txt_Hours3020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3020
        '
        Me.txt_Eff3020.BackColor = System.Drawing.Color.White
        Me.txt_Eff3020.Location = New System.Drawing.Point(197, 19)
        Me.txt_Eff3020.Name = "txt_Eff3020"
        Me.txt_Eff3020.ReadOnly = True
        Me.txt_Eff3020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3020.TabIndex = 8
        Me.txt_Eff3020.TabStop = False
        Me.txt_Eff3020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy3000
        '
        Me.txt_Energy3000.BackColor = System.Drawing.Color.White
        Me.txt_Energy3000.Location = New System.Drawing.Point(87, 79)
        Me.txt_Energy3000.Name = "txt_Energy3000"
        Me.txt_Energy3000.ReadOnly = True
        Me.txt_Energy3000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy3000.TabIndex = 7
        Me.txt_Energy3000.TabStop = False
        Me.txt_Energy3000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power3000
        '
        Me.txt_Power3000.BackColor = System.Drawing.Color.White
        Me.txt_Power3000.Location = New System.Drawing.Point(87, 59)
        Me.txt_Power3000.Name = "txt_Power3000"
        Me.txt_Power3000.ReadOnly = True
        Me.txt_Power3000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power3000.TabIndex = 6
        Me.txt_Power3000.TabStop = False
        Me.txt_Power3000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours3000
        '
        Me.txt_Hours3000.BackColor = System.Drawing.Color.White
        Me.txt_Hours3000.Location = New System.Drawing.Point(87, 39)
        Me.txt_Hours3000.Name = "txt_Hours3000"
        Me.txt_Hours3000.ReadOnly = True
        Me.txt_Hours3000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours3000.TabIndex = 5
        Me.txt_Hours3000.TabStop = False
        Me.txt_Hours3000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff3000
        '
        Me.txt_Eff3000.BackColor = System.Drawing.Color.White
        Me.txt_Eff3000.Location = New System.Drawing.Point(87, 19)
        Me.txt_Eff3000.Name = "txt_Eff3000"
        Me.txt_Eff3000.ReadOnly = True
        Me.txt_Eff3000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff3000.TabIndex = 4
        Me.txt_Eff3000.TabStop = False
        Me.txt_Eff3000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 79)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Energy [kWh]:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Hours:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Power [kW]:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "[kW/ton]:"
        '
        'fra_Chiller4
        '
        Me.fra_Chiller4.Controls.Add(Me.txt_EnergyTotal4)
        Me.fra_Chiller4.Controls.Add(Me.txt_HoursTotal4)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4090)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4090)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4090)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4090)
        Me.fra_Chiller4.Controls.Add(Me.Label17)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4100)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4100)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4100)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4100)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4070)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4070)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4070)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4070)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4080)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4080)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4080)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4080)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4060)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4060)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4060)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4060)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4040)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4040)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4040)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4040)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4050)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4050)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4050)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4050)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4030)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4030)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4030)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4030)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4010)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4010)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4010)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4010)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4020)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4020)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4020)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4020)
        Me.fra_Chiller4.Controls.Add(Me.txt_Energy4000)
        Me.fra_Chiller4.Controls.Add(Me.txt_Power4000)
        Me.fra_Chiller4.Controls.Add(Me.txt_Hours4000)
        Me.fra_Chiller4.Controls.Add(Me.txt_Eff4000)
        Me.fra_Chiller4.Controls.Add(Me.Label18)
        Me.fra_Chiller4.Controls.Add(Me.Label19)
        Me.fra_Chiller4.Controls.Add(Me.Label20)
        Me.fra_Chiller4.Controls.Add(Me.Label21)
        Me.fra_Chiller4.Location = New System.Drawing.Point(12, 478)
        Me.fra_Chiller4.Name = "fra_Chiller4"
        Me.fra_Chiller4.Size = New System.Drawing.Size(778, 107)
        Me.fra_Chiller4.TabIndex = 4
        Me.fra_Chiller4.TabStop = False
        Me.fra_Chiller4.Text = "Chiller 5"
        '
        'txt_EnergyTotal4
        '
        Me.txt_EnergyTotal4.BackColor = System.Drawing.Color.White
        Me.txt_EnergyTotal4.Location = New System.Drawing.Point(699, 79)
        Me.txt_EnergyTotal4.Name = "txt_EnergyTotal4"
        Me.txt_EnergyTotal4.ReadOnly = True
        Me.txt_EnergyTotal4.Size = New System.Drawing.Size(66, 20)
        Me.txt_EnergyTotal4.TabIndex = 50
        Me.txt_EnergyTotal4.TabStop = False
        Me.txt_EnergyTotal4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HoursTotal4
        '
        Me.txt_HoursTotal4.BackColor = System.Drawing.Color.White
        Me.txt_HoursTotal4.Location = New System.Drawing.Point(699, 39)
        Me.txt_HoursTotal4.Name = "txt_HoursTotal4"
        Me.txt_HoursTotal4.ReadOnly = True
        Me.txt_HoursTotal4.Size = New System.Drawing.Size(66, 20)
        Me.txt_HoursTotal4.TabIndex = 49
        Me.txt_HoursTotal4.TabStop = False
        Me.txt_HoursTotal4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4090
        '
        Me.txt_Energy4090.BackColor = System.Drawing.Color.White
        Me.txt_Energy4090.Location = New System.Drawing.Point(582, 79)
        Me.txt_Energy4090.Name = "txt_Energy4090"
        Me.txt_Energy4090.ReadOnly = True
        Me.txt_Energy4090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4090.TabIndex = 47
        Me.txt_Energy4090.TabStop = False
        Me.txt_Energy4090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4090
        '
        Me.txt_Power4090.BackColor = System.Drawing.Color.White
        Me.txt_Power4090.Location = New System.Drawing.Point(582, 59)
        Me.txt_Power4090.Name = "txt_Power4090"
        Me.txt_Power4090.ReadOnly = True
        Me.txt_Power4090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4090.TabIndex = 46
        Me.txt_Power4090.TabStop = False
        Me.txt_Power4090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4090
        '
        Me.txt_Hours4090.BackColor = System.Drawing.Color.White
        Me.txt_Hours4090.Location = New System.Drawing.Point(582, 39)
        Me.txt_Hours4090.Name = "txt_Hours4090"
        Me.txt_Hours4090.ReadOnly = True
        Me.txt_Hours4090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4090.TabIndex = 45
        Me.txt_Hours4090.TabStop = False
        Me.txt_Hours4090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4090
        '
        Me.txt_Eff4090.BackColor = System.Drawing.Color.White
        Me.txt_Eff4090.Location = New System.Drawing.Point(582, 19)
        Me.txt_Eff4090.Name = "txt_Eff4090"
        Me.txt_Eff4090.ReadOnly = True
        Me.txt_Eff4090.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4090.TabIndex = 44
        Me.txt_Eff4090.TabStop = False
        Me.txt_Eff4090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(87, -16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "Label17"
        '
        'txt_Energy4100
        '
        Me.txt_Energy4100.BackColor = System.Drawing.Color.White
        Me.txt_Energy4100.Location = New System.Drawing.Point(637, 79)
        Me.txt_Energy4100.Name = "txt_Energy4100"
        Me.txt_Energy4100.ReadOnly = True
        Me.txt_Energy4100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4100.TabIndex = 43
        Me.txt_Energy4100.TabStop = False
        Me.txt_Energy4100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4100
        '
        Me.txt_Power4100.BackColor = System.Drawing.Color.White
        Me.txt_Power4100.Location = New System.Drawing.Point(637, 59)
        Me.txt_Power4100.Name = "txt_Power4100"
        Me.txt_Power4100.ReadOnly = True
        Me.txt_Power4100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4100.TabIndex = 42
        Me.txt_Power4100.TabStop = False
        Me.txt_Power4100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4100
        '
        Me.txt_Hours4100.BackColor = System.Drawing.Color.White
        Me.txt_Hours4100.Location = New System.Drawing.Point(637, 39)
        Me.txt_Hours4100.Name = "txt_Hours4100"
        Me.txt_Hours4100.ReadOnly = True
        Me.txt_Hours4100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4100.TabIndex = 41
        Me.txt_Hours4100.TabStop = False
        Me.txt_Hours4100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4100
        '
        Me.txt_Eff4100.BackColor = System.Drawing.Color.White
        Me.txt_Eff4100.Location = New System.Drawing.Point(637, 19)
        Me.txt_Eff4100.Name = "txt_Eff4100"
        Me.txt_Eff4100.ReadOnly = True
        Me.txt_Eff4100.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4100.TabIndex = 40
        Me.txt_Eff4100.TabStop = False
        Me.txt_Eff4100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4070
        '
        Me.txt_Energy4070.BackColor = System.Drawing.Color.White
        Me.txt_Energy4070.Location = New System.Drawing.Point(472, 79)
        Me.txt_Energy4070.Name = "txt_Energy4070"
        Me.txt_Energy4070.ReadOnly = True
        Me.txt_Energy4070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4070.TabIndex = 39
        Me.txt_Energy4070.TabStop = False
        Me.txt_Energy4070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4070
        '
        Me.txt_Power4070.BackColor = System.Drawing.Color.White
        Me.txt_Power4070.Location = New System.Drawing.Point(472, 59)
        Me.txt_Power4070.Name = "txt_Power4070"
        Me.txt_Power4070.ReadOnly = True
        Me.txt_Power4070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4070.TabIndex = 38
        Me.txt_Power4070.TabStop = False
        Me.txt_Power4070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4070
        '
        Me.txt_Hours4070.BackColor = System.Drawing.Color.White
        Me.txt_Hours4070.Location = New System.Drawing.Point(472, 39)
        Me.txt_Hours4070.Name = "txt_Hours4070"
        Me.txt_Hours4070.ReadOnly = True
        Me.txt_Hours4070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4070.TabIndex = 37
        Me.txt_Hours4070.TabStop = False
        Me.txt_Hours4070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4070
        '
        Me.txt_Eff4070.BackColor = System.Drawing.Color.White
        Me.txt_Eff4070.Location = New System.Drawing.Point(472, 19)
        Me.txt_Eff4070.Name = "txt_Eff4070"
        Me.txt_Eff4070.ReadOnly = True
        Me.txt_Eff4070.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4070.TabIndex = 36
        Me.txt_Eff4070.TabStop = False
        Me.txt_Eff4070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4080
        '
        Me.txt_Energy4080.BackColor = System.Drawing.Color.White
        Me.txt_Energy4080.Location = New System.Drawing.Point(527, 79)
        Me.txt_Energy4080.Name = "txt_Energy4080"
        Me.txt_Energy4080.ReadOnly = True
        Me.txt_Energy4080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4080.TabIndex = 35
        Me.txt_Energy4080.TabStop = False
        Me.txt_Energy4080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4080
        '
        Me.txt_Power4080.BackColor = System.Drawing.Color.White
        Me.txt_Power4080.Location = New System.Drawing.Point(527, 59)
        Me.txt_Power4080.Name = "txt_Power4080"
        Me.txt_Power4080.ReadOnly = True
        Me.txt_Power4080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4080.TabIndex = 34
        Me.txt_Power4080.TabStop = False
        Me.txt_Power4080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4080
        '
        Me.txt_Hours4080.BackColor = System.Drawing.Color.White
        Me.txt_Hours4080.Location = New System.Drawing.Point(527, 39)
        Me.txt_Hours4080.Name = "txt_Hours4080"
        Me.txt_Hours4080.ReadOnly = True
        Me.txt_Hours4080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4080.TabIndex = 33
        Me.txt_Hours4080.TabStop = False
        Me.txt_Hours4080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4080
        '
        Me.txt_Eff4080.BackColor = System.Drawing.Color.White
        Me.txt_Eff4080.Location = New System.Drawing.Point(527, 19)
        Me.txt_Eff4080.Name = "txt_Eff4080"
        Me.txt_Eff4080.ReadOnly = True
        Me.txt_Eff4080.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4080.TabIndex = 32
        Me.txt_Eff4080.TabStop = False
        Me.txt_Eff4080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4060
        '
        Me.txt_Energy4060.BackColor = System.Drawing.Color.White
        Me.txt_Energy4060.Location = New System.Drawing.Point(417, 79)
        Me.txt_Energy4060.Name = "txt_Energy4060"
        Me.txt_Energy4060.ReadOnly = True
        Me.txt_Energy4060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4060.TabIndex = 31
        Me.txt_Energy4060.TabStop = False
        Me.txt_Energy4060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4060
        '
        Me.txt_Power4060.BackColor = System.Drawing.Color.White
        Me.txt_Power4060.Location = New System.Drawing.Point(417, 59)
        Me.txt_Power4060.Name = "txt_Power4060"
        Me.txt_Power4060.ReadOnly = True
        Me.txt_Power4060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4060.TabIndex = 30
        Me.txt_Power4060.TabStop = False
        Me.txt_Power4060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4060
        '
        Me.txt_Hours4060.BackColor = System.Drawing.Color.White
        Me.txt_Hours4060.Location = New System.Drawing.Point(417, 39)
        Me.txt_Hours4060.Name = "txt_Hours4060"
        Me.txt_Hours4060.ReadOnly = True
        Me.txt_Hours4060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4060.TabIndex = 29
        Me.txt_Hours4060.TabStop = False
        Me.txt_Hours4060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4060
        '
        Me.txt_Eff4060.BackColor = System.Drawing.Color.White
        Me.txt_Eff4060.Location = New System.Drawing.Point(417, 19)
        Me.txt_Eff4060.Name = "txt_Eff4060"
        Me.txt_Eff4060.ReadOnly = True
        Me.txt_Eff4060.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4060.TabIndex = 28
        Me.txt_Eff4060.TabStop = False
        Me.txt_Eff4060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4040
        '
        Me.txt_Energy4040.BackColor = System.Drawing.Color.White
        Me.txt_Energy4040.Location = New System.Drawing.Point(307, 79)
        Me.txt_Energy4040.Name = "txt_Energy4040"
        Me.txt_Energy4040.ReadOnly = True
        Me.txt_Energy4040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4040.TabIndex = 27
        Me.txt_Energy4040.TabStop = False
        Me.txt_Energy4040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4040
        '
        Me.txt_Power4040.BackColor = System.Drawing.Color.White
        Me.txt_Power4040.Location = New System.Drawing.Point(307, 59)
        Me.txt_Power4040.Name = "txt_Power4040"
        Me.txt_Power4040.ReadOnly = True
        Me.txt_Power4040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4040.TabIndex = 26
        Me.txt_Power4040.TabStop = False
        Me.txt_Power4040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4040
        '
        Me.txt_Hours4040.BackColor = System.Drawing.Color.White
        Me.txt_Hours4040.Location = New System.Drawing.Point(307, 39)
        Me.txt_Hours4040.Name = "txt_Hours4040"
        Me.txt_Hours4040.ReadOnly = True
        Me.txt_Hours4040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4040.TabIndex = 25
        Me.txt_Hours4040.TabStop = False
        Me.txt_Hours4040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4040
        '
        Me.txt_Eff4040.BackColor = System.Drawing.Color.White
        Me.txt_Eff4040.Location = New System.Drawing.Point(307, 19)
        Me.txt_Eff4040.Name = "txt_Eff4040"
        Me.txt_Eff4040.ReadOnly = True
        Me.txt_Eff4040.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4040.TabIndex = 24
        Me.txt_Eff4040.TabStop = False
        Me.txt_Eff4040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4050
        '
        Me.txt_Energy4050.BackColor = System.Drawing.Color.White
        Me.txt_Energy4050.Location = New System.Drawing.Point(362, 79)
        Me.txt_Energy4050.Name = "txt_Energy4050"
        Me.txt_Energy4050.ReadOnly = True
        Me.txt_Energy4050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4050.TabIndex = 23
        Me.txt_Energy4050.TabStop = False
        Me.txt_Energy4050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4050
        '
        Me.txt_Power4050.BackColor = System.Drawing.Color.White
        Me.txt_Power4050.Location = New System.Drawing.Point(362, 59)
        Me.txt_Power4050.Name = "txt_Power4050"
        Me.txt_Power4050.ReadOnly = True
        Me.txt_Power4050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4050.TabIndex = 22
        Me.txt_Power4050.TabStop = False
        Me.txt_Power4050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4050
        '
        Me.txt_Hours4050.BackColor = System.Drawing.Color.White
        Me.txt_Hours4050.Location = New System.Drawing.Point(362, 39)
        Me.txt_Hours4050.Name = "txt_Hours4050"
        Me.txt_Hours4050.ReadOnly = True
        Me.txt_Hours4050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4050.TabIndex = 21
        Me.txt_Hours4050.TabStop = False
        Me.txt_Hours4050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4050
        '
        Me.txt_Eff4050.BackColor = System.Drawing.Color.White
        Me.txt_Eff4050.Location = New System.Drawing.Point(362, 19)
        Me.txt_Eff4050.Name = "txt_Eff4050"
        Me.txt_Eff4050.ReadOnly = True
        Me.txt_Eff4050.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4050.TabIndex = 20
        Me.txt_Eff4050.TabStop = False
        Me.txt_Eff4050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4030
        '
        Me.txt_Energy4030.BackColor = System.Drawing.Color.White
        Me.txt_Energy4030.Location = New System.Drawing.Point(252, 79)
        Me.txt_Energy4030.Name = "txt_Energy4030"
        Me.txt_Energy4030.ReadOnly = True
        Me.txt_Energy4030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4030.TabIndex = 19
        Me.txt_Energy4030.TabStop = False
        Me.txt_Energy4030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4030
        '
        Me.txt_Power4030.BackColor = System.Drawing.Color.White
        Me.txt_Power4030.Location = New System.Drawing.Point(252, 59)
        Me.txt_Power4030.Name = "txt_Power4030"
        Me.txt_Power4030.ReadOnly = True
        Me.txt_Power4030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4030.TabIndex = 18
        Me.txt_Power4030.TabStop = False
        Me.txt_Power4030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4030
        '
        Me.txt_Hours4030.BackColor = System.Drawing.Color.White
        Me.txt_Hours4030.Location = New System.Drawing.Point(252, 39)
        Me.txt_Hours4030.Name = "txt_Hours4030"
        Me.txt_Hours4030.ReadOnly = True
        Me.txt_Hours4030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4030.TabIndex = 17
        Me.txt_Hours4030.TabStop = False
        Me.txt_Hours4030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4030
        '
        Me.txt_Eff4030.BackColor = System.Drawing.Color.White
        Me.txt_Eff4030.Location = New System.Drawing.Point(252, 19)
        Me.txt_Eff4030.Name = "txt_Eff4030"
        Me.txt_Eff4030.ReadOnly = True
        Me.txt_Eff4030.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4030.TabIndex = 16
        Me.txt_Eff4030.TabStop = False
        Me.txt_Eff4030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4010
        '
        Me.txt_Energy4010.BackColor = System.Drawing.Color.White
        Me.txt_Energy4010.Location = New System.Drawing.Point(142, 79)
        Me.txt_Energy4010.Name = "txt_Energy4010"
        Me.txt_Energy4010.ReadOnly = True
        Me.txt_Energy4010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4010.TabIndex = 15
        Me.txt_Energy4010.TabStop = False
        Me.txt_Energy4010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4010
        '
        Me.txt_Power4010.BackColor = System.Drawing.Color.White
        Me.txt_Power4010.Location = New System.Drawing.Point(142, 59)
        Me.txt_Power4010.Name = "txt_Power4010"
        Me.txt_Power4010.ReadOnly = True
        Me.txt_Power4010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4010.TabIndex = 14
        Me.txt_Power4010.TabStop = False
        Me.txt_Power4010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4010
        '
        Me.txt_Hours4010.BackColor = System.Drawing.Color.White
        Me.txt_Hours4010.Location = New System.Drawing.Point(142, 39)
        Me.txt_Hours4010.Name = "txt_Hours4010"
        Me.txt_Hours4010.ReadOnly = True
        Me.txt_Hours4010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4010.TabIndex = 13
        Me.txt_Hours4010.TabStop = False
        Me.txt_Hours4010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4010
        '
        Me.txt_Eff4010.BackColor = System.Drawing.Color.White
        Me.txt_Eff4010.Location = New System.Drawing.Point(142, 19)
        Me.txt_Eff4010.Name = "txt_Eff4010"
        Me.txt_Eff4010.ReadOnly = True
        Me.txt_Eff4010.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4010.TabIndex = 12
        Me.txt_Eff4010.TabStop = False
        Me.txt_Eff4010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4020
        '
        Me.txt_Energy4020.BackColor = System.Drawing.Color.White
        Me.txt_Energy4020.Location = New System.Drawing.Point(197, 79)
        Me.txt_Energy4020.Name = "txt_Energy4020"
        Me.txt_Energy4020.ReadOnly = True
        Me.txt_Energy4020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4020.TabIndex = 11
        Me.txt_Energy4020.TabStop = False
        Me.txt_Energy4020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4020
        '
        Me.txt_Power4020.BackColor = System.Drawing.Color.White
        Me.txt_Power4020.Location = New System.Drawing.Point(197, 59)
        Me.txt_Power4020.Name = "txt_Power4020"
        Me.txt_Power4020.ReadOnly = True
        Me.txt_Power4020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4020.TabIndex = 10
        Me.txt_Power4020.TabStop = False
        Me.txt_Power4020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4020
        '
        Me.txt_Hours4020.BackColor = System.Drawing.Color.White
        Me.txt_Hours4020.Location = New System.Drawing.Point(197, 39)
        Me.txt_Hours4020.Name = "txt_Hours4020"
        Me.txt_Hours4020.ReadOnly = True
        Me.txt_Hours4020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4020.TabIndex = 9
        Me.txt_Hours4020.TabStop = False
        Me.txt_Hours4020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4020
        '
        Me.txt_Eff4020.BackColor = System.Drawing.Color.White
        Me.txt_Eff4020.Location = New System.Drawing.Point(197, 19)
        Me.txt_Eff4020.Name = "txt_Eff4020"
        Me.txt_Eff4020.ReadOnly = True
        Me.txt_Eff4020.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4020.TabIndex = 8
        Me.txt_Eff4020.TabStop = False
        Me.txt_Eff4020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Energy4000
        '
        Me.txt_Energy4000.BackColor = System.Drawing.Color.White
        Me.txt_Energy4000.Location = New System.Drawing.Point(87, 79)
        Me.txt_Energy4000.Name = "txt_Energy4000"
        Me.txt_Energy4000.ReadOnly = True
        Me.txt_Energy4000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Energy4000.TabIndex = 7
        Me.txt_Energy4000.TabStop = False
        Me.txt_Energy4000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Power4000
        '
        Me.txt_Power4000.BackColor = System.Drawing.Color.White
        Me.txt_Power4000.Location = New System.Drawing.Point(87, 59)
        Me.txt_Power4000.Name = "txt_Power4000"
        Me.txt_Power4000.ReadOnly = True
        Me.txt_Power4000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Power4000.TabIndex = 6
        Me.txt_Power4000.TabStop = False
        Me.txt_Power4000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Hours4000
        '
        Me.txt_Hours4000.BackColor = System.Drawing.Color.White
        Me.txt_Hours4000.Location = New System.Drawing.Point(87, 39)
        Me.txt_Hours4000.Name = "txt_Hours4000"
        Me.txt_Hours4000.ReadOnly = True
        Me.txt_Hours4000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Hours4000.TabIndex = 5
        Me.txt_Hours4000.TabStop = False
        Me.txt_Hours4000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Eff4000
        '
        Me.txt_Eff4000.BackColor = System.Drawing.Color.White
        Me.txt_Eff4000.Location = New System.Drawing.Point(87, 19)
        Me.txt_Eff4000.Name = "txt_Eff4000"
        Me.txt_Eff4000.ReadOnly = True
        Me.txt_Eff4000.Size = New System.Drawing.Size(49, 20)
        Me.txt_Eff4000.TabIndex = 4
        Me.txt_Eff4000.TabStop = False
        Me.txt_Eff4000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Energy [kWh]:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 39)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Hours:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 59)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Power [kW]:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "[kW/ton]:"
        '
        'cmd_Return
        '
        Me.cmd_Return.Location = New System.Drawing.Point(627, 591)
        Me.cmd_Return.Name = "cmd_Return"
        Me.cmd_Return.Size = New System.Drawing.Size(163, 22)
        Me.cmd_Return.TabIndex = 5
        Me.cmd_Return.Text = "Return to Output Screen"
        Me.cmd_Return.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(767, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'frm_CurrentChiller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 625)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmd_Return)
        Me.Controls.Add(Me.fra_Chiller4)
        Me.Controls.Add(Me.fra_Chiller3)
        Me.Controls.Add(Me.fra_Chiller2)
        Me.Controls.Add(Me.fra_Chiller1)
        Me.Controls.Add(Me.lbl_Load2)
        Me.Controls.Add(Me.lbl_Load4)
        Me.Controls.Add(Me.lbl_Load3)
        Me.Controls.Add(Me.lbl_Total)
        Me.Controls.Add(Me.lbl_Load5)
        Me.Controls.Add(Me.lbl_Load1)
        Me.Controls.Add(Me.lbl_Load6)
        Me.Controls.Add(Me.lbl_Load0)
        Me.Controls.Add(Me.lbl_Load8)
        Me.Controls.Add(Me.lbl_Load7)
        Me.Controls.Add(Me.lbl_Load9)
        Me.Controls.Add(Me.lbl_Load10)
        Me.Controls.Add(Me.fra_Chiller0)
        Me.Name = "frm_CurrentChiller"
        Me.Text = "Current Chiller Details Screen"
        Me.fra_Chiller0.ResumeLayout(False)
        Me.fra_Chiller0.PerformLayout()
        Me.fra_Chiller1.ResumeLayout(False)
        Me.fra_Chiller1.PerformLayout()
        Me.fra_Chiller2.ResumeLayout(False)
        Me.fra_Chiller2.PerformLayout()
        Me.fra_Chiller3.ResumeLayout(False)
        Me.fra_Chiller3.PerformLayout()
        Me.fra_Chiller4.ResumeLayout(False)
        Me.fra_Chiller4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
