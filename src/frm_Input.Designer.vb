Partial Class frm_Input
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fra_Basics = New System.Windows.Forms.GroupBox()
        Me.lbl_CHWT2 = New System.Windows.Forms.Label()
        Me.lbl_CoolType = New System.Windows.Forms.Label()
        Me.lbl_CHWT1 = New System.Windows.Forms.Label()
        Me.txt_CoolType = New System.Windows.Forms.ComboBox()
        Me.cbo_CHWT = New System.Windows.Forms.ComboBox()
        Me.lbl_Location = New System.Windows.Forms.Label()
        Me.txt_Location = New System.Windows.Forms.ComboBox()
        Me.cmd_Basics_OK = New System.Windows.Forms.Button()
        Me.lbl_NC = New System.Windows.Forms.Label()
        Me.cbo_NC = New System.Windows.Forms.ComboBox()
        Me.fra_WaterCooled = New System.Windows.Forms.GroupBox()
        Me.lbl_CWT_Value2 = New System.Windows.Forms.Label()
        Me.lbl_Follow2 = New System.Windows.Forms.Label()
        Me.lbl_Follow1 = New System.Windows.Forms.Label()
        Me.lbl_CWT_Value1 = New System.Windows.Forms.Label()
        Me.lbl_CWT_YN = New System.Windows.Forms.Label()
        Me.cbo_Follow = New System.Windows.Forms.ComboBox()
        Me.cbo_CWT = New System.Windows.Forms.ComboBox()
        Me.cbo_CWT_YN = New System.Windows.Forms.ComboBox()
        Me.cmd_WaterCooled_OK = New System.Windows.Forms.Button()
        Me.lbl_CWT = New System.Windows.Forms.Label()
        Me.fra_AirCooled = New System.Windows.Forms.GroupBox()
        Me.lbl_OADT2 = New System.Windows.Forms.Label()
        Me.lbl_indoor2 = New System.Windows.Forms.Label()
        Me.lbl_AirFollow2 = New System.Windows.Forms.Label()
        Me.cbo_AirFollow = New System.Windows.Forms.ComboBox()
        Me.cbo_indoor = New System.Windows.Forms.ComboBox()
        Me.cbo_AC_Source = New System.Windows.Forms.ComboBox()
        Me.cbo_OADT = New System.Windows.Forms.ComboBox()
        Me.cmd_AirCooled_OK = New System.Windows.Forms.Button()
        Me.lbl_AirFollow1 = New System.Windows.Forms.Label()
        Me.lbl_indoor1 = New System.Windows.Forms.Label()
        Me.lbl_AC_Source = New System.Windows.Forms.Label()
        Me.lbl_OADT1 = New System.Windows.Forms.Label()
        Me.fra_Tower = New System.Windows.Forms.GroupBox()
        Me.cmd_Tower_OK = New System.Windows.Forms.Button()
        Me.lbl_FanType = New System.Windows.Forms.Label()
        Me.lbl_TowerTonnage = New System.Windows.Forms.Label()
        Me.lbl_FanHP = New System.Windows.Forms.Label()
        Me.lbl_FanNum1 = New System.Windows.Forms.Label()
        Me.lbl_TowerSizing = New System.Windows.Forms.Label()
        Me.lbl_TowerNum = New System.Windows.Forms.Label()
        Me.lbl_TowerType = New System.Windows.Forms.Label()
        Me.cbo_FanType = New System.Windows.Forms.ComboBox()
        Me.cbo_FanNum = New System.Windows.Forms.ComboBox()
        Me.cbo_TowerTonnage = New System.Windows.Forms.ComboBox()
        Me.cbo_TowerSizing = New System.Windows.Forms.ComboBox()
        Me.cbo_FanHP = New System.Windows.Forms.ComboBox()
        Me.cbo_TowerNum = New System.Windows.Forms.ComboBox()
        Me.cbo_TowerType = New System.Windows.Forms.ComboBox()
        Me.fra_Pumps = New System.Windows.Forms.GroupBox()
        Me.cbo_CHWVariable_YN = New System.Windows.Forms.ComboBox()
        Me.cbo_CHWPumpFlow = New System.Windows.Forms.ComboBox()
        Me.cmd_Pump_OK = New System.Windows.Forms.Button()
        Me.lbl_CWInfo = New System.Windows.Forms.Label()
        Me.lbl_CHWInfo = New System.Windows.Forms.Label()
        Me.cbo_CWMotorEff = New System.Windows.Forms.ComboBox()
        Me.cbo_CWPumpEff = New System.Windows.Forms.ComboBox()
        Me.cbo_CWPumpMotorSize = New System.Windows.Forms.ComboBox()
        Me.cbo_CWPumpFlow = New System.Windows.Forms.ComboBox()
        Me.cbo_CWVariable_YN = New System.Windows.Forms.ComboBox()
        Me.cbo_CHWMotorEff = New System.Windows.Forms.ComboBox()
        Me.cbo_CHWPumpEff = New System.Windows.Forms.ComboBox()
        Me.cbo_CHWPumpMotorSize = New System.Windows.Forms.ComboBox()
        Me.lbl_MotorEff = New System.Windows.Forms.Label()
        Me.lbl_PumpEff = New System.Windows.Forms.Label()
        Me.lbl_PumpMotorSize = New System.Windows.Forms.Label()
        Me.lbl_Flow = New System.Windows.Forms.Label()
        Me.lbl_PumpVariable_YN = New System.Windows.Forms.Label()
        Me.fra_CurrentChiller = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_Age = New System.Windows.Forms.Label()
        Me.lbl_FLE1 = New System.Windows.Forms.Label()
        Me.lbl_Capacity = New System.Windows.Forms.Label()
        Me.lbl_FLE_YN1 = New System.Windows.Forms.Label()
        Me.lbl_CompType = New System.Windows.Forms.Label()
        Me.fra_Chiller5 = New System.Windows.Forms.GroupBox()
        Me.rdb_Chiller5N = New System.Windows.Forms.RadioButton()
        Me.rdb_Chiller5Y = New System.Windows.Forms.RadioButton()
        Me.cbo_Age5 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE5 = New System.Windows.Forms.ComboBox()
        Me.cbo_Capacity5 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE_YN5 = New System.Windows.Forms.ComboBox()
        Me.cbo_Compressor5 = New System.Windows.Forms.ComboBox()
        Me.fra_Chiller4 = New System.Windows.Forms.GroupBox()
        Me.rdb_Chiller4N = New System.Windows.Forms.RadioButton()
        Me.rdb_Chiller4Y = New System.Windows.Forms.RadioButton()
        Me.cbo_Age4 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE4 = New System.Windows.Forms.ComboBox()
        Me.cbo_Capacity4 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE_YN4 = New System.Windows.Forms.ComboBox()
        Me.cbo_Compressor4 = New System.Windows.Forms.ComboBox()
        Me.fra_Chiller3 = New System.Windows.Forms.GroupBox()
        Me.rdb_Chiller3N = New System.Windows.Forms.RadioButton()
        Me.rdb_Chiller3Y = New System.Windows.Forms.RadioButton()
        Me.cbo_Age3 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE3 = New System.Windows.Forms.ComboBox()
        Me.cbo_Capacity3 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE_YN3 = New System.Windows.Forms.ComboBox()
        Me.cbo_Compressor3 = New System.Windows.Forms.ComboBox()
        Me.fra_Chiller2 = New System.Windows.Forms.GroupBox()
        Me.rdb_Chiller2N = New System.Windows.Forms.RadioButton()
        Me.rdb_Chiller2Y = New System.Windows.Forms.RadioButton()
        Me.cbo_Age2 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE2 = New System.Windows.Forms.ComboBox()
        Me.cbo_Capacity2 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE_YN2 = New System.Windows.Forms.ComboBox()
        Me.cbo_Compressor2 = New System.Windows.Forms.ComboBox()
        Me.cmd_Chillers_OK = New System.Windows.Forms.Button()
        Me.fra_Chiller1 = New System.Windows.Forms.GroupBox()
        Me.rdb_Chiller1N = New System.Windows.Forms.RadioButton()
        Me.rdb_Chiller1Y = New System.Windows.Forms.RadioButton()
        Me.cbo_Age1 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE1 = New System.Windows.Forms.ComboBox()
        Me.cbo_Capacity1 = New System.Windows.Forms.ComboBox()
        Me.cbo_FLE_YN1 = New System.Windows.Forms.ComboBox()
        Me.cbo_Compressor1 = New System.Windows.Forms.ComboBox()
        Me.fra_Cost = New System.Windows.Forms.GroupBox()
        Me.txt_NGCost = New System.Windows.Forms.TextBox()
        Me.txt_ElecCost = New System.Windows.Forms.TextBox()
        Me.lbl_NG2 = New System.Windows.Forms.Label()
        Me.lbl_NG1 = New System.Windows.Forms.Label()
        Me.lbl_Elec2 = New System.Windows.Forms.Label()
        Me.lbl_Elec1 = New System.Windows.Forms.Label()
        Me.cmd_WeatherUpload = New System.Windows.Forms.Button()
        Me.cmd_DefineChiller = New System.Windows.Forms.Button()
        Me.cmd_OpSchedule = New System.Windows.Forms.Button()
        Me.cmd_Exit = New System.Windows.Forms.Button()
        Me.cmd_Restart = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fra_Basics.SuspendLayout()
        Me.fra_WaterCooled.SuspendLayout()
        Me.fra_AirCooled.SuspendLayout()
        Me.fra_Tower.SuspendLayout()
        Me.fra_Pumps.SuspendLayout()
        Me.fra_CurrentChiller.SuspendLayout()
        Me.fra_Chiller5.SuspendLayout()
        Me.fra_Chiller4.SuspendLayout()
        Me.fra_Chiller3.SuspendLayout()
        Me.fra_Chiller2.SuspendLayout()
        Me.fra_Chiller1.SuspendLayout()
        Me.fra_Cost.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fra_Basics
        '
        Me.fra_Basics.Controls.Add(Me.lbl_CHWT2)
        Me.fra_Basics.Controls.Add(Me.lbl_CoolType)
        Me.fra_Basics.Controls.Add(Me.lbl_CHWT1)
        Me.fra_Basics.Controls.Add(Me.txt_CoolType)
        Me.fra_Basics.Controls.Add(Me.cbo_CHWT)
        Me.fra_Basics.Controls.Add(Me.lbl_Location)
        Me.fra_Basics.Controls.Add(Me.txt_Location)
        Me.fra_Basics.Controls.Add(Me.lbl_NC)
        Me.fra_Basics.Controls.Add(Me.cbo_NC)
        Me.fra_Basics.Controls.Add(Me.cmd_Basics_OK)
        Me.fra_Basics.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_Basics.ForeColor = System.Drawing.Color.Black
        Me.fra_Basics.Location = New System.Drawing.Point(9, 9)
        Me.fra_Basics.Name = "fra_Basics"
        Me.fra_Basics.Size = New System.Drawing.Size(355, 140)
        Me.fra_Basics.TabIndex = 0
        Me.fra_Basics.TabStop = False
        Me.fra_Basics.Text = "Basic System Data"
        '
        'lbl_CHWT2
        '
        Me.lbl_CHWT2.AutoSize = True
        Me.lbl_CHWT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CHWT2.Location = New System.Drawing.Point(277, 85)
        Me.lbl_CHWT2.Name = "lbl_CHWT2"
        Me.lbl_CHWT2.Size = New System.Drawing.Size(18, 15)
        Me.lbl_CHWT2.TabIndex = 9
        Me.lbl_CHWT2.Text = "ºF"
        '
        'lbl_CoolType
        '
        Me.lbl_CoolType.AutoSize = True
        Me.lbl_CoolType.Location = New System.Drawing.Point(6, 114)
        Me.lbl_CoolType.Name = "lbl_CoolType"
        Me.lbl_CoolType.Size = New System.Drawing.Size(163, 15)
        Me.lbl_CoolType.TabIndex = 8
        Me.lbl_CoolType.Text = "Condenser Cooling Method: "
        '
        'lbl_CHWT1
        '
        Me.lbl_CHWT1.AutoSize = True
        Me.lbl_CHWT1.Location = New System.Drawing.Point(6, 85)
        Me.lbl_CHWT1.Name = "lbl_CHWT1"
        Me.lbl_CHWT1.Size = New System.Drawing.Size(197, 15)
        Me.lbl_CHWT1.TabIndex = 7
        Me.lbl_CHWT1.Text = "Chilled Water Supply Temperature:"
        '
        'txt_CoolType
        '
        Me.txt_CoolType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txt_CoolType.FormattingEnabled = True
        Me.txt_CoolType.Items.AddRange(New Object() {"Water-Cooled", "Air-Cooled"})
        Me.txt_CoolType.Location = New System.Drawing.Point(169, 111)
        Me.txt_CoolType.Name = "txt_CoolType"
        Me.txt_CoolType.Size = New System.Drawing.Size(101, 23)
        Me.txt_CoolType.TabIndex = 3
        '
        'cbo_CHWT
        '
        Me.cbo_CHWT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CHWT.FormattingEnabled = True
        Me.cbo_CHWT.Location = New System.Drawing.Point(206, 82)
        Me.cbo_CHWT.Name = "cbo_CHWT"
        Me.cbo_CHWT.Size = New System.Drawing.Size(64, 23)
        Me.cbo_CHWT.TabIndex = 2
        '
        'lbl_Location
        '
        Me.lbl_Location.AutoSize = True
        Me.lbl_Location.Location = New System.Drawing.Point(6, 26)
        Me.lbl_Location.Name = "lbl_Location"
        Me.lbl_Location.Size = New System.Drawing.Size(124, 15)
        Me.lbl_Location.TabIndex = 2
        Me.lbl_Location.Text = "Geographic Location:"
        '
        'txt_Location
        '
        Me.txt_Location.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txt_Location.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txt_Location.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txt_Location.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txt_Location.Location = New System.Drawing.Point(144, 23)
        Me.txt_Location.Name = "txt_Location"
        Me.txt_Location.Size = New System.Drawing.Size(126, 23)
        Me.txt_Location.Sorted = True
        Me.txt_Location.TabIndex = 0
        '
        'cmd_Basics_OK
        '
        Me.cmd_Basics_OK.Location = New System.Drawing.Point(303, 17)
        Me.cmd_Basics_OK.Name = "cmd_Basics_OK"
        Me.cmd_Basics_OK.Size = New System.Drawing.Size(46, 116)
        Me.cmd_Basics_OK.TabIndex = 4
        Me.cmd_Basics_OK.Text = "OK"
        Me.cmd_Basics_OK.UseVisualStyleBackColor = True
        '
        'lbl_NC
        '
        Me.lbl_NC.AutoSize = True
        Me.lbl_NC.Location = New System.Drawing.Point(6, 55)
        Me.lbl_NC.Name = "lbl_NC"
        Me.lbl_NC.Size = New System.Drawing.Size(112, 15)
        Me.lbl_NC.TabIndex = 10
        Me.lbl_NC.Text = "Number of Chillers:"
        '
        'cbo_NC
        '
        Me.cbo_NC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_NC.FormattingEnabled = True
        Me.cbo_NC.Location = New System.Drawing.Point(144, 52)
        Me.cbo_NC.Name = "cbo_NC"
        Me.cbo_NC.Size = New System.Drawing.Size(64, 23)
        Me.cbo_NC.TabIndex = 1
        '
        'fra_WaterCooled
        '
        Me.fra_WaterCooled.Controls.Add(Me.lbl_CWT_Value2)
        Me.fra_WaterCooled.Controls.Add(Me.lbl_Follow2)
        Me.fra_WaterCooled.Controls.Add(Me.lbl_Follow1)
        Me.fra_WaterCooled.Controls.Add(Me.lbl_CWT_Value1)
        Me.fra_WaterCooled.Controls.Add(Me.lbl_CWT_YN)
        Me.fra_WaterCooled.Controls.Add(Me.cbo_Follow)
        Me.fra_WaterCooled.Controls.Add(Me.cbo_CWT)
        Me.fra_WaterCooled.Controls.Add(Me.cbo_CWT_YN)
        Me.fra_WaterCooled.Controls.Add(Me.cmd_WaterCooled_OK)
        Me.fra_WaterCooled.Controls.Add(Me.lbl_CWT)
        Me.fra_WaterCooled.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_WaterCooled.Location = New System.Drawing.Point(371, 10)
        Me.fra_WaterCooled.Name = "fra_WaterCooled"
        Me.fra_WaterCooled.Size = New System.Drawing.Size(388, 138)
        Me.fra_WaterCooled.TabIndex = 0
        Me.fra_WaterCooled.TabStop = False
        Me.fra_WaterCooled.Text = "Water-Cooled Data"
        Me.fra_WaterCooled.Visible = False
        '
        'lbl_CWT_Value2
        '
        Me.lbl_CWT_Value2.AutoSize = True
        Me.lbl_CWT_Value2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CWT_Value2.Location = New System.Drawing.Point(309, 74)
        Me.lbl_CWT_Value2.Name = "lbl_CWT_Value2"
        Me.lbl_CWT_Value2.Size = New System.Drawing.Size(18, 15)
        Me.lbl_CWT_Value2.TabIndex = 11
        Me.lbl_CWT_Value2.Text = "ºF"
        '
        'lbl_Follow2
        '
        Me.lbl_Follow2.AutoSize = True
        Me.lbl_Follow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Follow2.Location = New System.Drawing.Point(309, 100)
        Me.lbl_Follow2.Name = "lbl_Follow2"
        Me.lbl_Follow2.Size = New System.Drawing.Size(18, 15)
        Me.lbl_Follow2.TabIndex = 10
        Me.lbl_Follow2.Text = "ºF"
        '
        'lbl_Follow1
        '
        Me.lbl_Follow1.AutoSize = True
        Me.lbl_Follow1.Location = New System.Drawing.Point(6, 100)
        Me.lbl_Follow1.Name = "lbl_Follow1"
        Me.lbl_Follow1.Size = New System.Drawing.Size(198, 15)
        Me.lbl_Follow1.TabIndex = 7
        Me.lbl_Follow1.Text = "CWT follows ambient wet-bulb plus"
        '
        'lbl_CWT_Value1
        '
        Me.lbl_CWT_Value1.AutoSize = True
        Me.lbl_CWT_Value1.Location = New System.Drawing.Point(6, 74)
        Me.lbl_CWT_Value1.Name = "lbl_CWT_Value1"
        Me.lbl_CWT_Value1.Size = New System.Drawing.Size(103, 15)
        Me.lbl_CWT_Value1.TabIndex = 6
        Me.lbl_CWT_Value1.Text = "What is the CWT?"
        '
        'lbl_CWT_YN
        '
        Me.lbl_CWT_YN.AutoSize = True
        Me.lbl_CWT_YN.Location = New System.Drawing.Point(6, 45)
        Me.lbl_CWT_YN.Name = "lbl_CWT_YN"
        Me.lbl_CWT_YN.Size = New System.Drawing.Size(121, 15)
        Me.lbl_CWT_YN.TabIndex = 5
        Me.lbl_CWT_YN.Text = "Is the CWT constant?"
        '
        'cbo_Follow
        '
        Me.cbo_Follow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Follow.FormattingEnabled = True
        Me.cbo_Follow.Location = New System.Drawing.Point(210, 100)
        Me.cbo_Follow.Name = "cbo_Follow"
        Me.cbo_Follow.Size = New System.Drawing.Size(94, 23)
        Me.cbo_Follow.TabIndex = 2
        '
        'cbo_CWT
        '
        Me.cbo_CWT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CWT.FormattingEnabled = True
        Me.cbo_CWT.Location = New System.Drawing.Point(202, 71)
        Me.cbo_CWT.Name = "cbo_CWT"
        Me.cbo_CWT.Size = New System.Drawing.Size(102, 23)
        Me.cbo_CWT.TabIndex = 1
        '
        'cbo_CWT_YN
        '
        Me.cbo_CWT_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CWT_YN.FormattingEnabled = True
        Me.cbo_CWT_YN.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbo_CWT_YN.Location = New System.Drawing.Point(202, 42)
        Me.cbo_CWT_YN.Name = "cbo_CWT_YN"
        Me.cbo_CWT_YN.Size = New System.Drawing.Size(102, 23)
        Me.cbo_CWT_YN.TabIndex = 0
        '
        'cmd_WaterCooled_OK
        '
        Me.cmd_WaterCooled_OK.Location = New System.Drawing.Point(333, 15)
        Me.cmd_WaterCooled_OK.Name = "cmd_WaterCooled_OK"
        Me.cmd_WaterCooled_OK.Size = New System.Drawing.Size(49, 116)
        Me.cmd_WaterCooled_OK.TabIndex = 3
        Me.cmd_WaterCooled_OK.Text = "OK"
        Me.cmd_WaterCooled_OK.UseVisualStyleBackColor = True
        '
        'lbl_CWT
        '
        Me.lbl_CWT.AutoSize = True
        Me.lbl_CWT.Location = New System.Drawing.Point(6, 18)
        Me.lbl_CWT.Name = "lbl_CWT"
        Me.lbl_CWT.Size = New System.Drawing.Size(300, 15)
        Me.lbl_CWT.TabIndex = 0
        Me.lbl_CWT.Text = "CWT = Condenser Cooling Water Supply Temperature"
        '
        'fra_AirCooled
        '
        Me.fra_AirCooled.Controls.Add(Me.lbl_OADT2)
        Me.fra_AirCooled.Controls.Add(Me.lbl_indoor2)
        Me.fra_AirCooled.Controls.Add(Me.lbl_AirFollow2)
        Me.fra_AirCooled.Controls.Add(Me.cbo_AirFollow)
        Me.fra_AirCooled.Controls.Add(Me.cbo_indoor)
        Me.fra_AirCooled.Controls.Add(Me.cbo_AC_Source)
        Me.fra_AirCooled.Controls.Add(Me.cbo_OADT)
        Me.fra_AirCooled.Controls.Add(Me.cmd_AirCooled_OK)
        Me.fra_AirCooled.Controls.Add(Me.lbl_AirFollow1)
        Me.fra_AirCooled.Controls.Add(Me.lbl_indoor1)
        Me.fra_AirCooled.Controls.Add(Me.lbl_AC_Source)
        Me.fra_AirCooled.Controls.Add(Me.lbl_OADT1)
        Me.fra_AirCooled.Location = New System.Drawing.Point(373, 11)
        Me.fra_AirCooled.Name = "fra_AirCooled"
        Me.fra_AirCooled.Size = New System.Drawing.Size(382, 136)
        Me.fra_AirCooled.TabIndex = 1
        Me.fra_AirCooled.TabStop = False
        Me.fra_AirCooled.Text = "Air-Cooled Data"
        Me.fra_AirCooled.Visible = False
        '
        'lbl_OADT2
        '
        Me.lbl_OADT2.AutoSize = True
        Me.lbl_OADT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_OADT2.Location = New System.Drawing.Point(301, 24)
        Me.lbl_OADT2.Name = "lbl_OADT2"
        Me.lbl_OADT2.Size = New System.Drawing.Size(18, 15)
        Me.lbl_OADT2.TabIndex = 26
        Me.lbl_OADT2.Text = "ºF"
        '
        'lbl_indoor2
        '
        Me.lbl_indoor2.AutoSize = True
        Me.lbl_indoor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_indoor2.Location = New System.Drawing.Point(301, 78)
        Me.lbl_indoor2.Name = "lbl_indoor2"
        Me.lbl_indoor2.Size = New System.Drawing.Size(18, 15)
        Me.lbl_indoor2.TabIndex = 25
        Me.lbl_indoor2.Text = "ºF"
        '
        'lbl_AirFollow2
        '
        Me.lbl_AirFollow2.AutoSize = True
        Me.lbl_AirFollow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AirFollow2.Location = New System.Drawing.Point(301, 107)
        Me.lbl_AirFollow2.Name = "lbl_AirFollow2"
        Me.lbl_AirFollow2.Size = New System.Drawing.Size(18, 15)
        Me.lbl_AirFollow2.TabIndex = 24
        Me.lbl_AirFollow2.Text = "ºF"
        '
        'cbo_AirFollow
        '
        Me.cbo_AirFollow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_AirFollow.FormattingEnabled = True
        Me.cbo_AirFollow.Location = New System.Drawing.Point(199, 106)
        Me.cbo_AirFollow.Name = "cbo_AirFollow"
        Me.cbo_AirFollow.Size = New System.Drawing.Size(96, 21)
        Me.cbo_AirFollow.TabIndex = 3
        '
        'cbo_indoor
        '
        Me.cbo_indoor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_indoor.FormattingEnabled = True
        Me.cbo_indoor.Location = New System.Drawing.Point(199, 77)
        Me.cbo_indoor.Name = "cbo_indoor"
        Me.cbo_indoor.Size = New System.Drawing.Size(96, 21)
        Me.cbo_indoor.TabIndex = 2
        '
        'cbo_AC_Source
        '
        Me.cbo_AC_Source.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_AC_Source.FormattingEnabled = True
        Me.cbo_AC_Source.Location = New System.Drawing.Point(199, 51)
        Me.cbo_AC_Source.Name = "cbo_AC_Source"
        Me.cbo_AC_Source.Size = New System.Drawing.Size(96, 21)
        Me.cbo_AC_Source.TabIndex = 1
        '
        'cbo_OADT
        '
        Me.cbo_OADT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_OADT.FormattingEnabled = True
        Me.cbo_OADT.Location = New System.Drawing.Point(199, 23)
        Me.cbo_OADT.Name = "cbo_OADT"
        Me.cbo_OADT.Size = New System.Drawing.Size(96, 21)
        Me.cbo_OADT.TabIndex = 0
        '
        'cmd_AirCooled_OK
        '
        Me.cmd_AirCooled_OK.Location = New System.Drawing.Point(324, 15)
        Me.cmd_AirCooled_OK.Name = "cmd_AirCooled_OK"
        Me.cmd_AirCooled_OK.Size = New System.Drawing.Size(49, 116)
        Me.cmd_AirCooled_OK.TabIndex = 4
        Me.cmd_AirCooled_OK.Text = "OK"
        Me.cmd_AirCooled_OK.UseVisualStyleBackColor = True
        '
        'lbl_AirFollow1
        '
        Me.lbl_AirFollow1.AutoSize = True
        Me.lbl_AirFollow1.Location = New System.Drawing.Point(9, 109)
        Me.lbl_AirFollow1.Name = "lbl_AirFollow1"
        Me.lbl_AirFollow1.Size = New System.Drawing.Size(161, 13)
        Me.lbl_AirFollow1.TabIndex = 3
        Me.lbl_AirFollow1.Text = "CT follows ambient dry-bulb plus:"
        '
        'lbl_indoor1
        '
        Me.lbl_indoor1.AutoSize = True
        Me.lbl_indoor1.Location = New System.Drawing.Point(8, 80)
        Me.lbl_indoor1.Name = "lbl_indoor1"
        Me.lbl_indoor1.Size = New System.Drawing.Size(141, 13)
        Me.lbl_indoor1.TabIndex = 2
        Me.lbl_indoor1.Text = "Average indoor temperature:"
        '
        'lbl_AC_Source
        '
        Me.lbl_AC_Source.AutoSize = True
        Me.lbl_AC_Source.Location = New System.Drawing.Point(8, 54)
        Me.lbl_AC_Source.Name = "lbl_AC_Source"
        Me.lbl_AC_Source.Size = New System.Drawing.Size(97, 13)
        Me.lbl_AC_Source.TabIndex = 1
        Me.lbl_AC_Source.Text = "Cooling Air Source:"
        '
        'lbl_OADT1
        '
        Me.lbl_OADT1.AutoSize = True
        Me.lbl_OADT1.Location = New System.Drawing.Point(9, 26)
        Me.lbl_OADT1.Name = "lbl_OADT1"
        Me.lbl_OADT1.Size = New System.Drawing.Size(162, 13)
        Me.lbl_OADT1.TabIndex = 0
        Me.lbl_OADT1.Text = "Outdoor Air Design Temperature:"
        '
        'fra_Tower
        '
        Me.fra_Tower.Controls.Add(Me.cmd_Tower_OK)
        Me.fra_Tower.Controls.Add(Me.lbl_FanType)
        Me.fra_Tower.Controls.Add(Me.lbl_TowerTonnage)
        Me.fra_Tower.Controls.Add(Me.lbl_FanHP)
        Me.fra_Tower.Controls.Add(Me.lbl_FanNum1)
        Me.fra_Tower.Controls.Add(Me.lbl_TowerSizing)
        Me.fra_Tower.Controls.Add(Me.lbl_TowerNum)
        Me.fra_Tower.Controls.Add(Me.lbl_TowerType)
        Me.fra_Tower.Controls.Add(Me.cbo_FanType)
        Me.fra_Tower.Controls.Add(Me.cbo_FanNum)
        Me.fra_Tower.Controls.Add(Me.cbo_TowerTonnage)
        Me.fra_Tower.Controls.Add(Me.cbo_TowerSizing)
        Me.fra_Tower.Controls.Add(Me.cbo_FanHP)
        Me.fra_Tower.Controls.Add(Me.cbo_TowerNum)
        Me.fra_Tower.Controls.Add(Me.cbo_TowerType)
        Me.fra_Tower.Location = New System.Drawing.Point(9, 156)
        Me.fra_Tower.Name = "fra_Tower"
        Me.fra_Tower.Size = New System.Drawing.Size(355, 142)
        Me.fra_Tower.TabIndex = 3
        Me.fra_Tower.TabStop = False
        Me.fra_Tower.Text = "Tower Data"
        Me.fra_Tower.Visible = False
        '
        'cmd_Tower_OK
        '
        Me.cmd_Tower_OK.Location = New System.Drawing.Point(303, 16)
        Me.cmd_Tower_OK.Name = "cmd_Tower_OK"
        Me.cmd_Tower_OK.Size = New System.Drawing.Size(49, 116)
        Me.cmd_Tower_OK.TabIndex = 7
        Me.cmd_Tower_OK.Text = "OK"
        Me.cmd_Tower_OK.UseVisualStyleBackColor = True
        '
        'lbl_FanType
        '
        Me.lbl_FanType.AutoSize = True
        Me.lbl_FanType.Location = New System.Drawing.Point(238, 112)
        Me.lbl_FanType.Name = "lbl_FanType"
        Me.lbl_FanType.Size = New System.Drawing.Size(52, 13)
        Me.lbl_FanType.TabIndex = 14
        Me.lbl_FanType.Text = "Fan Type"
        '
        'lbl_TowerTonnage
        '
        Me.lbl_TowerTonnage.AutoSize = True
        Me.lbl_TowerTonnage.Location = New System.Drawing.Point(238, 86)
        Me.lbl_TowerTonnage.Name = "lbl_TowerTonnage"
        Me.lbl_TowerTonnage.Size = New System.Drawing.Size(58, 13)
        Me.lbl_TowerTonnage.TabIndex = 13
        Me.lbl_TowerTonnage.Text = "tons/tower"
        '
        'lbl_FanHP
        '
        Me.lbl_FanHP.AutoSize = True
        Me.lbl_FanHP.Location = New System.Drawing.Point(238, 59)
        Me.lbl_FanHP.Name = "lbl_FanHP"
        Me.lbl_FanHP.Size = New System.Drawing.Size(42, 13)
        Me.lbl_FanHP.TabIndex = 12
        Me.lbl_FanHP.Text = "hp/Fan"
        '
        'lbl_FanNum1
        '
        Me.lbl_FanNum1.AutoSize = True
        Me.lbl_FanNum1.Location = New System.Drawing.Point(6, 112)
        Me.lbl_FanNum1.Name = "lbl_FanNum1"
        Me.lbl_FanNum1.Size = New System.Drawing.Size(83, 13)
        Me.lbl_FanNum1.TabIndex = 11
        Me.lbl_FanNum1.Text = "Cells per Tower:"
        '
        'lbl_TowerSizing
        '
        Me.lbl_TowerSizing.AutoSize = True
        Me.lbl_TowerSizing.Location = New System.Drawing.Point(6, 81)
        Me.lbl_TowerSizing.Name = "lbl_TowerSizing"
        Me.lbl_TowerSizing.Size = New System.Drawing.Size(77, 13)
        Me.lbl_TowerSizing.TabIndex = 10
        Me.lbl_TowerSizing.Text = "Size Tower by:"
        '
        'lbl_TowerNum
        '
        Me.lbl_TowerNum.AutoSize = True
        Me.lbl_TowerNum.Location = New System.Drawing.Point(6, 54)
        Me.lbl_TowerNum.Name = "lbl_TowerNum"
        Me.lbl_TowerNum.Size = New System.Drawing.Size(82, 13)
        Me.lbl_TowerNum.TabIndex = 9
        Me.lbl_TowerNum.Text = "Num of Towers:"
        '
        'lbl_TowerType
        '
        Me.lbl_TowerType.AutoSize = True
        Me.lbl_TowerType.Location = New System.Drawing.Point(6, 27)
        Me.lbl_TowerType.Name = "lbl_TowerType"
        Me.lbl_TowerType.Size = New System.Drawing.Size(67, 13)
        Me.lbl_TowerType.TabIndex = 8
        Me.lbl_TowerType.Text = "Tower Type:"
        '
        'cbo_FanType
        '
        Me.cbo_FanType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FanType.FormattingEnabled = True
        Me.cbo_FanType.Location = New System.Drawing.Point(179, 105)
        Me.cbo_FanType.Name = "cbo_FanType"
        Me.cbo_FanType.Size = New System.Drawing.Size(53, 21)
        Me.cbo_FanType.TabIndex = 6
        '
        'cbo_FanNum
        '
        Me.cbo_FanNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FanNum.FormattingEnabled = True
        Me.cbo_FanNum.Location = New System.Drawing.Point(100, 105)
        Me.cbo_FanNum.Name = "cbo_FanNum"
        Me.cbo_FanNum.Size = New System.Drawing.Size(65, 21)
        Me.cbo_FanNum.TabIndex = 5
        '
        'cbo_TowerTonnage
        '
        Me.cbo_TowerTonnage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_TowerTonnage.FormattingEnabled = True
        Me.cbo_TowerTonnage.Location = New System.Drawing.Point(179, 78)
        Me.cbo_TowerTonnage.Name = "cbo_TowerTonnage"
        Me.cbo_TowerTonnage.Size = New System.Drawing.Size(53, 21)
        Me.cbo_TowerTonnage.TabIndex = 4
        '
        'cbo_TowerSizing
        '
        Me.cbo_TowerSizing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_TowerSizing.FormattingEnabled = True
        Me.cbo_TowerSizing.Location = New System.Drawing.Point(100, 78)
        Me.cbo_TowerSizing.Name = "cbo_TowerSizing"
        Me.cbo_TowerSizing.Size = New System.Drawing.Size(65, 21)
        Me.cbo_TowerSizing.TabIndex = 3
        '
        'cbo_FanHP
        '
        Me.cbo_FanHP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FanHP.FormattingEnabled = True
        Me.cbo_FanHP.Location = New System.Drawing.Point(179, 51)
        Me.cbo_FanHP.Name = "cbo_FanHP"
        Me.cbo_FanHP.Size = New System.Drawing.Size(53, 21)
        Me.cbo_FanHP.TabIndex = 2
        '
        'cbo_TowerNum
        '
        Me.cbo_TowerNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_TowerNum.FormattingEnabled = True
        Me.cbo_TowerNum.Location = New System.Drawing.Point(100, 51)
        Me.cbo_TowerNum.Name = "cbo_TowerNum"
        Me.cbo_TowerNum.Size = New System.Drawing.Size(67, 21)
        Me.cbo_TowerNum.TabIndex = 1
        '
        'cbo_TowerType
        '
        Me.cbo_TowerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_TowerType.FormattingEnabled = True
        Me.cbo_TowerType.Location = New System.Drawing.Point(100, 24)
        Me.cbo_TowerType.Name = "cbo_TowerType"
        Me.cbo_TowerType.Size = New System.Drawing.Size(169, 21)
        Me.cbo_TowerType.TabIndex = 0
        '
        'fra_Pumps
        '
        Me.fra_Pumps.Controls.Add(Me.cbo_CHWVariable_YN)
        Me.fra_Pumps.Controls.Add(Me.cbo_CHWPumpFlow)
        Me.fra_Pumps.Controls.Add(Me.cmd_Pump_OK)
        Me.fra_Pumps.Controls.Add(Me.lbl_CWInfo)
        Me.fra_Pumps.Controls.Add(Me.lbl_CHWInfo)
        Me.fra_Pumps.Controls.Add(Me.cbo_CWMotorEff)
        Me.fra_Pumps.Controls.Add(Me.cbo_CWPumpEff)
        Me.fra_Pumps.Controls.Add(Me.cbo_CWPumpMotorSize)
        Me.fra_Pumps.Controls.Add(Me.cbo_CWPumpFlow)
        Me.fra_Pumps.Controls.Add(Me.cbo_CWVariable_YN)
        Me.fra_Pumps.Controls.Add(Me.cbo_CHWMotorEff)
        Me.fra_Pumps.Controls.Add(Me.cbo_CHWPumpEff)
        Me.fra_Pumps.Controls.Add(Me.cbo_CHWPumpMotorSize)
        Me.fra_Pumps.Controls.Add(Me.lbl_MotorEff)
        Me.fra_Pumps.Controls.Add(Me.lbl_PumpEff)
        Me.fra_Pumps.Controls.Add(Me.lbl_PumpMotorSize)
        Me.fra_Pumps.Controls.Add(Me.lbl_Flow)
        Me.fra_Pumps.Controls.Add(Me.lbl_PumpVariable_YN)
        Me.fra_Pumps.Location = New System.Drawing.Point(370, 156)
        Me.fra_Pumps.Name = "fra_Pumps"
        Me.fra_Pumps.Size = New System.Drawing.Size(388, 142)
        Me.fra_Pumps.TabIndex = 4
        Me.fra_Pumps.TabStop = False
        Me.fra_Pumps.Text = "Pump Data"
        Me.fra_Pumps.Visible = False
        '
        'cbo_CHWVariable_YN
        '
        Me.cbo_CHWVariable_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CHWVariable_YN.FormattingEnabled = True
        Me.cbo_CHWVariable_YN.Location = New System.Drawing.Point(138, 16)
        Me.cbo_CHWVariable_YN.Name = "cbo_CHWVariable_YN"
        Me.cbo_CHWVariable_YN.Size = New System.Drawing.Size(88, 21)
        Me.cbo_CHWVariable_YN.TabIndex = 0
        '
        'cbo_CHWPumpFlow
        '
        Me.cbo_CHWPumpFlow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CHWPumpFlow.FormattingEnabled = True
        Me.cbo_CHWPumpFlow.Location = New System.Drawing.Point(138, 41)
        Me.cbo_CHWPumpFlow.Name = "cbo_CHWPumpFlow"
        Me.cbo_CHWPumpFlow.Size = New System.Drawing.Size(88, 21)
        Me.cbo_CHWPumpFlow.TabIndex = 1
        '
        'cmd_Pump_OK
        '
        Me.cmd_Pump_OK.Location = New System.Drawing.Point(333, 16)
        Me.cmd_Pump_OK.Name = "cmd_Pump_OK"
        Me.cmd_Pump_OK.Size = New System.Drawing.Size(49, 116)
        Me.cmd_Pump_OK.TabIndex = 10
        Me.cmd_Pump_OK.Text = "OK"
        Me.cmd_Pump_OK.UseVisualStyleBackColor = True
        '
        'lbl_CWInfo
        '
        Me.lbl_CWInfo.AutoSize = True
        Me.lbl_CWInfo.Location = New System.Drawing.Point(254, 0)
        Me.lbl_CWInfo.Name = "lbl_CWInfo"
        Me.lbl_CWInfo.Size = New System.Drawing.Size(25, 13)
        Me.lbl_CWInfo.TabIndex = 17
        Me.lbl_CWInfo.Text = "CW"
        '
        'lbl_CHWInfo
        '
        Me.lbl_CHWInfo.AutoSize = True
        Me.lbl_CHWInfo.Location = New System.Drawing.Point(165, 0)
        Me.lbl_CHWInfo.Name = "lbl_CHWInfo"
        Me.lbl_CHWInfo.Size = New System.Drawing.Size(33, 13)
        Me.lbl_CHWInfo.TabIndex = 16
        Me.lbl_CHWInfo.Text = "CHW"
        '
        'cbo_CWMotorEff
        '
        Me.cbo_CWMotorEff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CWMotorEff.FormattingEnabled = True
        Me.cbo_CWMotorEff.Location = New System.Drawing.Point(232, 117)
        Me.cbo_CWMotorEff.Name = "cbo_CWMotorEff"
        Me.cbo_CWMotorEff.Size = New System.Drawing.Size(81, 21)
        Me.cbo_CWMotorEff.TabIndex = 9
        Me.cbo_CWMotorEff.Visible = False
        '
        'cbo_CWPumpEff
        '
        Me.cbo_CWPumpEff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CWPumpEff.FormattingEnabled = True
        Me.cbo_CWPumpEff.Location = New System.Drawing.Point(231, 90)
        Me.cbo_CWPumpEff.Name = "cbo_CWPumpEff"
        Me.cbo_CWPumpEff.Size = New System.Drawing.Size(81, 21)
        Me.cbo_CWPumpEff.TabIndex = 8
        Me.cbo_CWPumpEff.Visible = False
        '
        'cbo_CWPumpMotorSize
        '
        Me.cbo_CWPumpMotorSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CWPumpMotorSize.FormattingEnabled = True
        Me.cbo_CWPumpMotorSize.Location = New System.Drawing.Point(232, 66)
        Me.cbo_CWPumpMotorSize.Name = "cbo_CWPumpMotorSize"
        Me.cbo_CWPumpMotorSize.Size = New System.Drawing.Size(80, 21)
        Me.cbo_CWPumpMotorSize.TabIndex = 7
        '
        'cbo_CWPumpFlow
        '
        Me.cbo_CWPumpFlow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CWPumpFlow.FormattingEnabled = True
        Me.cbo_CWPumpFlow.Location = New System.Drawing.Point(232, 41)
        Me.cbo_CWPumpFlow.Name = "cbo_CWPumpFlow"
        Me.cbo_CWPumpFlow.Size = New System.Drawing.Size(80, 21)
        Me.cbo_CWPumpFlow.TabIndex = 6
        Me.cbo_CWPumpFlow.Visible = False
        '
        'cbo_CWVariable_YN
        '
        Me.cbo_CWVariable_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CWVariable_YN.FormattingEnabled = True
        Me.cbo_CWVariable_YN.Location = New System.Drawing.Point(232, 16)
        Me.cbo_CWVariable_YN.Name = "cbo_CWVariable_YN"
        Me.cbo_CWVariable_YN.Size = New System.Drawing.Size(80, 21)
        Me.cbo_CWVariable_YN.TabIndex = 5
        Me.cbo_CWVariable_YN.Visible = False
        '
        'cbo_CHWMotorEff
        '
        Me.cbo_CHWMotorEff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CHWMotorEff.FormattingEnabled = True
        Me.cbo_CHWMotorEff.Location = New System.Drawing.Point(138, 117)
        Me.cbo_CHWMotorEff.Name = "cbo_CHWMotorEff"
        Me.cbo_CHWMotorEff.Size = New System.Drawing.Size(88, 21)
        Me.cbo_CHWMotorEff.TabIndex = 4
        '
        'cbo_CHWPumpEff
        '
        Me.cbo_CHWPumpEff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CHWPumpEff.FormattingEnabled = True
        Me.cbo_CHWPumpEff.Location = New System.Drawing.Point(138, 90)
        Me.cbo_CHWPumpEff.Name = "cbo_CHWPumpEff"
        Me.cbo_CHWPumpEff.Size = New System.Drawing.Size(88, 21)
        Me.cbo_CHWPumpEff.TabIndex = 3
        '
        'cbo_CHWPumpMotorSize
        '
        Me.cbo_CHWPumpMotorSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CHWPumpMotorSize.FormattingEnabled = True
        Me.cbo_CHWPumpMotorSize.Location = New System.Drawing.Point(138, 66)
        Me.cbo_CHWPumpMotorSize.Name = "cbo_CHWPumpMotorSize"
        Me.cbo_CHWPumpMotorSize.Size = New System.Drawing.Size(88, 21)
        Me.cbo_CHWPumpMotorSize.TabIndex = 2
        '
        'lbl_MotorEff
        '
        Me.lbl_MotorEff.AutoSize = True
        Me.lbl_MotorEff.Location = New System.Drawing.Point(20, 120)
        Me.lbl_MotorEff.Name = "lbl_MotorEff"
        Me.lbl_MotorEff.Size = New System.Drawing.Size(103, 13)
        Me.lbl_MotorEff.TabIndex = 4
        Me.lbl_MotorEff.Text = "Motor Efficiency [%]:"
        '
        'lbl_PumpEff
        '
        Me.lbl_PumpEff.AutoSize = True
        Me.lbl_PumpEff.Location = New System.Drawing.Point(20, 93)
        Me.lbl_PumpEff.Name = "lbl_PumpEff"
        Me.lbl_PumpEff.Size = New System.Drawing.Size(103, 13)
        Me.lbl_PumpEff.TabIndex = 3
        Me.lbl_PumpEff.Text = "Pump Efficiency [%]:"
        '
        'lbl_PumpMotorSize
        '
        Me.lbl_PumpMotorSize.AutoSize = True
        Me.lbl_PumpMotorSize.Location = New System.Drawing.Point(20, 68)
        Me.lbl_PumpMotorSize.Name = "lbl_PumpMotorSize"
        Me.lbl_PumpMotorSize.Size = New System.Drawing.Size(81, 13)
        Me.lbl_PumpMotorSize.TabIndex = 2
        Me.lbl_PumpMotorSize.Text = "Motor Size (hp):"
        '
        'lbl_Flow
        '
        Me.lbl_Flow.AutoSize = True
        Me.lbl_Flow.Location = New System.Drawing.Point(20, 44)
        Me.lbl_Flow.Name = "lbl_Flow"
        Me.lbl_Flow.Size = New System.Drawing.Size(107, 13)
        Me.lbl_Flow.TabIndex = 1
        Me.lbl_Flow.Text = "Flow Rate [gpm/ton]:"
        '
        'lbl_PumpVariable_YN
        '
        Me.lbl_PumpVariable_YN.AutoSize = True
        Me.lbl_PumpVariable_YN.Location = New System.Drawing.Point(20, 19)
        Me.lbl_PumpVariable_YN.Name = "lbl_PumpVariable_YN"
        Me.lbl_PumpVariable_YN.Size = New System.Drawing.Size(76, 13)
        Me.lbl_PumpVariable_YN.TabIndex = 0
        Me.lbl_PumpVariable_YN.Text = "Variable Flow?"
        '
        'fra_CurrentChiller
        '
        Me.fra_CurrentChiller.Controls.Add(Me.Label1)
        Me.fra_CurrentChiller.Controls.Add(Me.lbl_Age)
        Me.fra_CurrentChiller.Controls.Add(Me.lbl_FLE1)
        Me.fra_CurrentChiller.Controls.Add(Me.lbl_Capacity)
        Me.fra_CurrentChiller.Controls.Add(Me.lbl_FLE_YN1)
        Me.fra_CurrentChiller.Controls.Add(Me.lbl_CompType)
        Me.fra_CurrentChiller.Controls.Add(Me.fra_Chiller5)
        Me.fra_CurrentChiller.Controls.Add(Me.fra_Chiller4)
        Me.fra_CurrentChiller.Controls.Add(Me.fra_Chiller3)
        Me.fra_CurrentChiller.Controls.Add(Me.fra_Chiller2)
        Me.fra_CurrentChiller.Controls.Add(Me.cmd_Chillers_OK)
        Me.fra_CurrentChiller.Controls.Add(Me.fra_Chiller1)
        Me.fra_CurrentChiller.Location = New System.Drawing.Point(12, 304)
        Me.fra_CurrentChiller.Name = "fra_CurrentChiller"
        Me.fra_CurrentChiller.Size = New System.Drawing.Size(593, 284)
        Me.fra_CurrentChiller.TabIndex = 5
        Me.fra_CurrentChiller.TabStop = False
        Me.fra_CurrentChiller.Text = "Current Chiller Data"
        Me.fra_CurrentChiller.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(19, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 26)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "User Chiller ? (Y/N)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Age
        '
        Me.lbl_Age.AutoSize = True
        Me.lbl_Age.Location = New System.Drawing.Point(482, 53)
        Me.lbl_Age.Name = "lbl_Age"
        Me.lbl_Age.Size = New System.Drawing.Size(40, 26)
        Me.lbl_Age.TabIndex = 25
        Me.lbl_Age.Text = "Age " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Years]"
        Me.lbl_Age.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Age.Visible = False
        '
        'lbl_FLE1
        '
        Me.lbl_FLE1.AutoSize = True
        Me.lbl_FLE1.Location = New System.Drawing.Point(403, 53)
        Me.lbl_FLE1.Name = "lbl_FLE1"
        Me.lbl_FLE1.Size = New System.Drawing.Size(59, 26)
        Me.lbl_FLE1.TabIndex = 24
        Me.lbl_FLE1.Text = "FLE Value " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kW/ton]"
        Me.lbl_FLE1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_FLE1.Visible = False
        '
        'lbl_Capacity
        '
        Me.lbl_Capacity.AutoSize = True
        Me.lbl_Capacity.Location = New System.Drawing.Point(323, 53)
        Me.lbl_Capacity.Name = "lbl_Capacity"
        Me.lbl_Capacity.Size = New System.Drawing.Size(82, 26)
        Me.lbl_Capacity.TabIndex = 23
        Me.lbl_Capacity.Text = "Chiller Capacity " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[tons]"
        Me.lbl_Capacity.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Capacity.Visible = False
        '
        'lbl_FLE_YN1
        '
        Me.lbl_FLE_YN1.AutoSize = True
        Me.lbl_FLE_YN1.Location = New System.Drawing.Point(247, 53)
        Me.lbl_FLE_YN1.Name = "lbl_FLE_YN1"
        Me.lbl_FLE_YN1.Size = New System.Drawing.Size(62, 26)
        Me.lbl_FLE_YN1.TabIndex = 22
        Me.lbl_FLE_YN1.Text = "Full Load " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eff Known?"
        Me.lbl_FLE_YN1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_FLE_YN1.Visible = False
        '
        'lbl_CompType
        '
        Me.lbl_CompType.AutoSize = True
        Me.lbl_CompType.Location = New System.Drawing.Point(120, 63)
        Me.lbl_CompType.Name = "lbl_CompType"
        Me.lbl_CompType.Size = New System.Drawing.Size(89, 13)
        Me.lbl_CompType.TabIndex = 21
        Me.lbl_CompType.Text = "Compressor Type"
        Me.lbl_CompType.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_CompType.Visible = False
        '
        'fra_Chiller5
        '
        Me.fra_Chiller5.Controls.Add(Me.rdb_Chiller5N)
        Me.fra_Chiller5.Controls.Add(Me.rdb_Chiller5Y)
        Me.fra_Chiller5.Controls.Add(Me.cbo_Age5)
        Me.fra_Chiller5.Controls.Add(Me.cbo_FLE5)
        Me.fra_Chiller5.Controls.Add(Me.cbo_Capacity5)
        Me.fra_Chiller5.Controls.Add(Me.cbo_FLE_YN5)
        Me.fra_Chiller5.Controls.Add(Me.cbo_Compressor5)
        Me.fra_Chiller5.Location = New System.Drawing.Point(16, 239)
        Me.fra_Chiller5.Name = "fra_Chiller5"
        Me.fra_Chiller5.Size = New System.Drawing.Size(512, 40)
        Me.fra_Chiller5.TabIndex = 8
        Me.fra_Chiller5.TabStop = False
        Me.fra_Chiller5.Text = "Chiller 5"
        Me.fra_Chiller5.Visible = False
        '
        'rdb_Chiller5N
        '
        Me.rdb_Chiller5N.AutoSize = True
        Me.rdb_Chiller5N.Checked = True
        Me.rdb_Chiller5N.Location = New System.Drawing.Point(44, 14)
        Me.rdb_Chiller5N.Name = "rdb_Chiller5N"
        Me.rdb_Chiller5N.Size = New System.Drawing.Size(33, 17)
        Me.rdb_Chiller5N.TabIndex = 16
        Me.rdb_Chiller5N.TabStop = True
        Me.rdb_Chiller5N.Text = "N"
        Me.rdb_Chiller5N.UseVisualStyleBackColor = True
        '
        'rdb_Chiller5Y
        '
        Me.rdb_Chiller5Y.AutoSize = True
        Me.rdb_Chiller5Y.Location = New System.Drawing.Point(6, 14)
        Me.rdb_Chiller5Y.Name = "rdb_Chiller5Y"
        Me.rdb_Chiller5Y.Size = New System.Drawing.Size(32, 17)
        Me.rdb_Chiller5Y.TabIndex = 15
        Me.rdb_Chiller5Y.Text = "Y"
        Me.rdb_Chiller5Y.UseVisualStyleBackColor = True
        '
        'cbo_Age5
        '
        Me.cbo_Age5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Age5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Age5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Age5.FormattingEnabled = True
        Me.cbo_Age5.Location = New System.Drawing.Point(452, 13)
        Me.cbo_Age5.Name = "cbo_Age5"
        Me.cbo_Age5.Size = New System.Drawing.Size(54, 21)
        Me.cbo_Age5.TabIndex = 4
        Me.cbo_Age5.Visible = False
        '
        'cbo_FLE5
        '
        Me.cbo_FLE5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE5.Location = New System.Drawing.Point(382, 13)
        Me.cbo_FLE5.Name = "cbo_FLE5"
        Me.cbo_FLE5.Size = New System.Drawing.Size(64, 21)
        Me.cbo_FLE5.TabIndex = 3
        Me.cbo_FLE5.Visible = False
        '
        'cbo_Capacity5
        '
        Me.cbo_Capacity5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Capacity5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Capacity5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Capacity5.FormattingEnabled = True
        Me.cbo_Capacity5.Location = New System.Drawing.Point(310, 13)
        Me.cbo_Capacity5.Name = "cbo_Capacity5"
        Me.cbo_Capacity5.Size = New System.Drawing.Size(66, 21)
        Me.cbo_Capacity5.TabIndex = 2
        Me.cbo_Capacity5.Visible = False
        '
        'cbo_FLE_YN5
        '
        Me.cbo_FLE_YN5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE_YN5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE_YN5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE_YN5.FormattingEnabled = True
        Me.cbo_FLE_YN5.Location = New System.Drawing.Point(222, 13)
        Me.cbo_FLE_YN5.Name = "cbo_FLE_YN5"
        Me.cbo_FLE_YN5.Size = New System.Drawing.Size(82, 21)
        Me.cbo_FLE_YN5.TabIndex = 1
        Me.cbo_FLE_YN5.Visible = False
        '
        'cbo_Compressor5
        '
        Me.cbo_Compressor5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Compressor5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Compressor5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Compressor5.FormattingEnabled = True
        Me.cbo_Compressor5.Location = New System.Drawing.Point(81, 13)
        Me.cbo_Compressor5.Name = "cbo_Compressor5"
        Me.cbo_Compressor5.Size = New System.Drawing.Size(135, 21)
        Me.cbo_Compressor5.TabIndex = 0
        '
        'fra_Chiller4
        '
        Me.fra_Chiller4.Controls.Add(Me.rdb_Chiller4N)
        Me.fra_Chiller4.Controls.Add(Me.rdb_Chiller4Y)
        Me.fra_Chiller4.Controls.Add(Me.cbo_Age4)
        Me.fra_Chiller4.Controls.Add(Me.cbo_FLE4)
        Me.fra_Chiller4.Controls.Add(Me.cbo_Capacity4)
        Me.fra_Chiller4.Controls.Add(Me.cbo_FLE_YN4)
        Me.fra_Chiller4.Controls.Add(Me.cbo_Compressor4)
        Me.fra_Chiller4.Location = New System.Drawing.Point(16, 199)
        Me.fra_Chiller4.Name = "fra_Chiller4"
        Me.fra_Chiller4.Size = New System.Drawing.Size(512, 40)
        Me.fra_Chiller4.TabIndex = 7
        Me.fra_Chiller4.TabStop = False
        Me.fra_Chiller4.Text = "Chiller 4"
        Me.fra_Chiller4.Visible = False
        '
        'rdb_Chiller4N
        '
        Me.rdb_Chiller4N.AutoSize = True
        Me.rdb_Chiller4N.Checked = True
        Me.rdb_Chiller4N.Location = New System.Drawing.Point(44, 14)
        Me.rdb_Chiller4N.Name = "rdb_Chiller4N"
        Me.rdb_Chiller4N.Size = New System.Drawing.Size(33, 17)
        Me.rdb_Chiller4N.TabIndex = 14
        Me.rdb_Chiller4N.TabStop = True
        Me.rdb_Chiller4N.Text = "N"
        Me.rdb_Chiller4N.UseVisualStyleBackColor = True
        '
        'rdb_Chiller4Y
        '
        Me.rdb_Chiller4Y.AutoSize = True
        Me.rdb_Chiller4Y.Location = New System.Drawing.Point(6, 14)
        Me.rdb_Chiller4Y.Name = "rdb_Chiller4Y"
        Me.rdb_Chiller4Y.Size = New System.Drawing.Size(32, 17)
        Me.rdb_Chiller4Y.TabIndex = 13
        Me.rdb_Chiller4Y.Text = "Y"
        Me.rdb_Chiller4Y.UseVisualStyleBackColor = True
        '
        'cbo_Age4
        '
        Me.cbo_Age4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Age4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Age4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Age4.FormattingEnabled = True
        Me.cbo_Age4.Location = New System.Drawing.Point(452, 13)
        Me.cbo_Age4.Name = "cbo_Age4"
        Me.cbo_Age4.Size = New System.Drawing.Size(54, 21)
        Me.cbo_Age4.TabIndex = 4
        Me.cbo_Age4.Visible = False
        '
        'cbo_FLE4
        '
        Me.cbo_FLE4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE4.Location = New System.Drawing.Point(382, 13)
        Me.cbo_FLE4.Name = "cbo_FLE4"
        Me.cbo_FLE4.Size = New System.Drawing.Size(64, 21)
        Me.cbo_FLE4.TabIndex = 3
        Me.cbo_FLE4.Visible = False
        '
        'cbo_Capacity4
        '
        Me.cbo_Capacity4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Capacity4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Capacity4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Capacity4.FormattingEnabled = True
        Me.cbo_Capacity4.Location = New System.Drawing.Point(310, 13)
        Me.cbo_Capacity4.Name = "cbo_Capacity4"
        Me.cbo_Capacity4.Size = New System.Drawing.Size(66, 21)
        Me.cbo_Capacity4.TabIndex = 2
        Me.cbo_Capacity4.Visible = False
        '
        'cbo_FLE_YN4
        '
        Me.cbo_FLE_YN4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE_YN4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE_YN4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE_YN4.FormattingEnabled = True
        Me.cbo_FLE_YN4.Location = New System.Drawing.Point(222, 13)
        Me.cbo_FLE_YN4.Name = "cbo_FLE_YN4"
        Me.cbo_FLE_YN4.Size = New System.Drawing.Size(82, 21)
        Me.cbo_FLE_YN4.TabIndex = 1
        Me.cbo_FLE_YN4.Visible = False
        '
        'cbo_Compressor4
        '
        Me.cbo_Compressor4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Compressor4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Compressor4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Compressor4.FormattingEnabled = True
        Me.cbo_Compressor4.Location = New System.Drawing.Point(81, 13)
        Me.cbo_Compressor4.Name = "cbo_Compressor4"
        Me.cbo_Compressor4.Size = New System.Drawing.Size(135, 21)
        Me.cbo_Compressor4.TabIndex = 0
        '
        'fra_Chiller3
        '
        Me.fra_Chiller3.Controls.Add(Me.rdb_Chiller3N)
        Me.fra_Chiller3.Controls.Add(Me.rdb_Chiller3Y)
        Me.fra_Chiller3.Controls.Add(Me.cbo_Age3)
        Me.fra_Chiller3.Controls.Add(Me.cbo_FLE3)
        Me.fra_Chiller3.Controls.Add(Me.cbo_Capacity3)
        Me.fra_Chiller3.Controls.Add(Me.cbo_FLE_YN3)
        Me.fra_Chiller3.Controls.Add(Me.cbo_Compressor3)
        Me.fra_Chiller3.Location = New System.Drawing.Point(16, 159)
        Me.fra_Chiller3.Name = "fra_Chiller3"
        Me.fra_Chiller3.Size = New System.Drawing.Size(512, 40)
        Me.fra_Chiller3.TabIndex = 6
        Me.fra_Chiller3.TabStop = False
        Me.fra_Chiller3.Text = "Chiller 3 "
        Me.fra_Chiller3.Visible = False
        '
        'rdb_Chiller3N
        '
        Me.rdb_Chiller3N.AutoSize = True
        Me.rdb_Chiller3N.Checked = True
        Me.rdb_Chiller3N.Location = New System.Drawing.Point(44, 14)
        Me.rdb_Chiller3N.Name = "rdb_Chiller3N"
        Me.rdb_Chiller3N.Size = New System.Drawing.Size(33, 17)
        Me.rdb_Chiller3N.TabIndex = 12
        Me.rdb_Chiller3N.TabStop = True
        Me.rdb_Chiller3N.Text = "N"
        Me.rdb_Chiller3N.UseVisualStyleBackColor = True
        '
        'rdb_Chiller3Y
        '
        Me.rdb_Chiller3Y.AutoSize = True
        Me.rdb_Chiller3Y.Location = New System.Drawing.Point(6, 14)
        Me.rdb_Chiller3Y.Name = "rdb_Chiller3Y"
        Me.rdb_Chiller3Y.Size = New System.Drawing.Size(32, 17)
        Me.rdb_Chiller3Y.TabIndex = 11
        Me.rdb_Chiller3Y.Text = "Y"
        Me.rdb_Chiller3Y.UseVisualStyleBackColor = True
        '
        'cbo_Age3
        '
        Me.cbo_Age3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Age3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Age3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Age3.FormattingEnabled = True
        Me.cbo_Age3.Location = New System.Drawing.Point(452, 13)
        Me.cbo_Age3.Name = "cbo_Age3"
        Me.cbo_Age3.Size = New System.Drawing.Size(54, 21)
        Me.cbo_Age3.TabIndex = 4
        Me.cbo_Age3.Visible = False
        '
        'cbo_FLE3
        '
        Me.cbo_FLE3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE3.Location = New System.Drawing.Point(382, 13)
        Me.cbo_FLE3.Name = "cbo_FLE3"
        Me.cbo_FLE3.Size = New System.Drawing.Size(64, 21)
        Me.cbo_FLE3.TabIndex = 3
        Me.cbo_FLE3.Visible = False
        '
        'cbo_Capacity3
        '
        Me.cbo_Capacity3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Capacity3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Capacity3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Capacity3.FormattingEnabled = True
        Me.cbo_Capacity3.Location = New System.Drawing.Point(310, 13)
        Me.cbo_Capacity3.Name = "cbo_Capacity3"
        Me.cbo_Capacity3.Size = New System.Drawing.Size(66, 21)
        Me.cbo_Capacity3.TabIndex = 2
        Me.cbo_Capacity3.Visible = False
        '
        'cbo_FLE_YN3
        '
        Me.cbo_FLE_YN3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE_YN3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE_YN3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE_YN3.FormattingEnabled = True
        Me.cbo_FLE_YN3.Location = New System.Drawing.Point(222, 13)
        Me.cbo_FLE_YN3.Name = "cbo_FLE_YN3"
        Me.cbo_FLE_YN3.Size = New System.Drawing.Size(82, 21)
        Me.cbo_FLE_YN3.TabIndex = 1
        Me.cbo_FLE_YN3.Visible = False
        '
        'cbo_Compressor3
        '
        Me.cbo_Compressor3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Compressor3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Compressor3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Compressor3.FormattingEnabled = True
        Me.cbo_Compressor3.Location = New System.Drawing.Point(81, 13)
        Me.cbo_Compressor3.Name = "cbo_Compressor3"
        Me.cbo_Compressor3.Size = New System.Drawing.Size(135, 21)
        Me.cbo_Compressor3.TabIndex = 0
        '
        'fra_Chiller2
        '
        Me.fra_Chiller2.Controls.Add(Me.rdb_Chiller2N)
        Me.fra_Chiller2.Controls.Add(Me.rdb_Chiller2Y)
        Me.fra_Chiller2.Controls.Add(Me.cbo_Age2)
        Me.fra_Chiller2.Controls.Add(Me.cbo_FLE2)
        Me.fra_Chiller2.Controls.Add(Me.cbo_Capacity2)
        Me.fra_Chiller2.Controls.Add(Me.cbo_FLE_YN2)
        Me.fra_Chiller2.Controls.Add(Me.cbo_Compressor2)
        Me.fra_Chiller2.Location = New System.Drawing.Point(16, 119)
        Me.fra_Chiller2.Name = "fra_Chiller2"
        Me.fra_Chiller2.Size = New System.Drawing.Size(512, 40)
        Me.fra_Chiller2.TabIndex = 5
        Me.fra_Chiller2.TabStop = False
        Me.fra_Chiller2.Text = "Chiller 2"
        Me.fra_Chiller2.Visible = False
        '
        'rdb_Chiller2N
        '
        Me.rdb_Chiller2N.AutoSize = True
        Me.rdb_Chiller2N.Checked = True
        Me.rdb_Chiller2N.Location = New System.Drawing.Point(44, 17)
        Me.rdb_Chiller2N.Name = "rdb_Chiller2N"
        Me.rdb_Chiller2N.Size = New System.Drawing.Size(33, 17)
        Me.rdb_Chiller2N.TabIndex = 10
        Me.rdb_Chiller2N.TabStop = True
        Me.rdb_Chiller2N.Text = "N"
        Me.rdb_Chiller2N.UseVisualStyleBackColor = True
        '
        'rdb_Chiller2Y
        '
        Me.rdb_Chiller2Y.AutoSize = True
        Me.rdb_Chiller2Y.Location = New System.Drawing.Point(6, 17)
        Me.rdb_Chiller2Y.Name = "rdb_Chiller2Y"
        Me.rdb_Chiller2Y.Size = New System.Drawing.Size(32, 17)
        Me.rdb_Chiller2Y.TabIndex = 9
        Me.rdb_Chiller2Y.Text = "Y"
        Me.rdb_Chiller2Y.UseVisualStyleBackColor = True
        '
        'cbo_Age2
        '
        Me.cbo_Age2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Age2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Age2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Age2.FormattingEnabled = True
        Me.cbo_Age2.Location = New System.Drawing.Point(452, 13)
        Me.cbo_Age2.Name = "cbo_Age2"
        Me.cbo_Age2.Size = New System.Drawing.Size(54, 21)
        Me.cbo_Age2.TabIndex = 4
        Me.cbo_Age2.Visible = False
        '
        'cbo_FLE2
        '
        Me.cbo_FLE2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE2.Location = New System.Drawing.Point(382, 13)
        Me.cbo_FLE2.Name = "cbo_FLE2"
        Me.cbo_FLE2.Size = New System.Drawing.Size(64, 21)
        Me.cbo_FLE2.TabIndex = 3
        Me.cbo_FLE2.Visible = False
        '
        'cbo_Capacity2
        '
        Me.cbo_Capacity2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Capacity2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Capacity2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Capacity2.FormattingEnabled = True
        Me.cbo_Capacity2.Location = New System.Drawing.Point(310, 13)
        Me.cbo_Capacity2.Name = "cbo_Capacity2"
        Me.cbo_Capacity2.Size = New System.Drawing.Size(66, 21)
        Me.cbo_Capacity2.TabIndex = 2
        Me.cbo_Capacity2.Visible = False
        '
        'cbo_FLE_YN2
        '
        Me.cbo_FLE_YN2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE_YN2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE_YN2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE_YN2.FormattingEnabled = True
        Me.cbo_FLE_YN2.Location = New System.Drawing.Point(222, 13)
        Me.cbo_FLE_YN2.Name = "cbo_FLE_YN2"
        Me.cbo_FLE_YN2.Size = New System.Drawing.Size(82, 21)
        Me.cbo_FLE_YN2.TabIndex = 1
        Me.cbo_FLE_YN2.Visible = False
        '
        'cbo_Compressor2
        '
        Me.cbo_Compressor2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Compressor2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Compressor2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Compressor2.FormattingEnabled = True
        Me.cbo_Compressor2.Location = New System.Drawing.Point(81, 13)
        Me.cbo_Compressor2.Name = "cbo_Compressor2"
        Me.cbo_Compressor2.Size = New System.Drawing.Size(135, 21)
        Me.cbo_Compressor2.TabIndex = 0
        '
        'cmd_Chillers_OK
        '
        Me.cmd_Chillers_OK.Location = New System.Drawing.Point(538, 56)
        Me.cmd_Chillers_OK.Name = "cmd_Chillers_OK"
        Me.cmd_Chillers_OK.Size = New System.Drawing.Size(49, 223)
        Me.cmd_Chillers_OK.TabIndex = 9
        Me.cmd_Chillers_OK.Text = "OK"
        Me.cmd_Chillers_OK.UseVisualStyleBackColor = True
        '
        'fra_Chiller1
        '
        Me.fra_Chiller1.Controls.Add(Me.rdb_Chiller1N)
        Me.fra_Chiller1.Controls.Add(Me.rdb_Chiller1Y)
        Me.fra_Chiller1.Controls.Add(Me.cbo_Age1)
        Me.fra_Chiller1.Controls.Add(Me.cbo_FLE1)
        Me.fra_Chiller1.Controls.Add(Me.cbo_Capacity1)
        Me.fra_Chiller1.Controls.Add(Me.cbo_FLE_YN1)
        Me.fra_Chiller1.Controls.Add(Me.cbo_Compressor1)
        Me.fra_Chiller1.Location = New System.Drawing.Point(16, 79)
        Me.fra_Chiller1.Name = "fra_Chiller1"
        Me.fra_Chiller1.Size = New System.Drawing.Size(512, 40)
        Me.fra_Chiller1.TabIndex = 4
        Me.fra_Chiller1.TabStop = False
        Me.fra_Chiller1.Text = "Chiller 1"
        Me.fra_Chiller1.Visible = False
        '
        'rdb_Chiller1N
        '
        Me.rdb_Chiller1N.AutoSize = True
        Me.rdb_Chiller1N.Checked = True
        Me.rdb_Chiller1N.Location = New System.Drawing.Point(44, 14)
        Me.rdb_Chiller1N.Name = "rdb_Chiller1N"
        Me.rdb_Chiller1N.Size = New System.Drawing.Size(33, 17)
        Me.rdb_Chiller1N.TabIndex = 8
        Me.rdb_Chiller1N.TabStop = True
        Me.rdb_Chiller1N.Text = "N"
        Me.rdb_Chiller1N.UseVisualStyleBackColor = True
        '
        'rdb_Chiller1Y
        '
        Me.rdb_Chiller1Y.AutoSize = True
        Me.rdb_Chiller1Y.Location = New System.Drawing.Point(6, 14)
        Me.rdb_Chiller1Y.Name = "rdb_Chiller1Y"
        Me.rdb_Chiller1Y.Size = New System.Drawing.Size(32, 17)
        Me.rdb_Chiller1Y.TabIndex = 7
        Me.rdb_Chiller1Y.Text = "Y"
        Me.rdb_Chiller1Y.UseVisualStyleBackColor = True
        '
        'cbo_Age1
        '
        Me.cbo_Age1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Age1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Age1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Age1.FormattingEnabled = True
        Me.cbo_Age1.Location = New System.Drawing.Point(452, 13)
        Me.cbo_Age1.Name = "cbo_Age1"
        Me.cbo_Age1.Size = New System.Drawing.Size(54, 21)
        Me.cbo_Age1.TabIndex = 4
        Me.cbo_Age1.Visible = False
        '
        'cbo_FLE1
        '
        Me.cbo_FLE1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE1.Location = New System.Drawing.Point(382, 13)
        Me.cbo_FLE1.Name = "cbo_FLE1"
        Me.cbo_FLE1.Size = New System.Drawing.Size(64, 21)
        Me.cbo_FLE1.TabIndex = 3
        Me.cbo_FLE1.Visible = False
        '
        'cbo_Capacity1
        '
        Me.cbo_Capacity1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Capacity1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Capacity1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Capacity1.FormattingEnabled = True
        Me.cbo_Capacity1.Location = New System.Drawing.Point(310, 13)
        Me.cbo_Capacity1.Name = "cbo_Capacity1"
        Me.cbo_Capacity1.Size = New System.Drawing.Size(66, 21)
        Me.cbo_Capacity1.TabIndex = 2
        Me.cbo_Capacity1.Visible = False
        '
        'cbo_FLE_YN1
        '
        Me.cbo_FLE_YN1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_FLE_YN1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_FLE_YN1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FLE_YN1.FormattingEnabled = True
        Me.cbo_FLE_YN1.Location = New System.Drawing.Point(222, 13)
        Me.cbo_FLE_YN1.Name = "cbo_FLE_YN1"
        Me.cbo_FLE_YN1.Size = New System.Drawing.Size(82, 21)
        Me.cbo_FLE_YN1.TabIndex = 1
        Me.cbo_FLE_YN1.Visible = False
        '
        'cbo_Compressor1
        '
        Me.cbo_Compressor1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Compressor1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Compressor1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Compressor1.FormattingEnabled = True
        Me.cbo_Compressor1.Location = New System.Drawing.Point(81, 13)
        Me.cbo_Compressor1.Name = "cbo_Compressor1"
        Me.cbo_Compressor1.Size = New System.Drawing.Size(135, 21)
        Me.cbo_Compressor1.TabIndex = 0
        '
        'fra_Cost
        '
        Me.fra_Cost.Controls.Add(Me.txt_NGCost)
        Me.fra_Cost.Controls.Add(Me.txt_ElecCost)
        Me.fra_Cost.Controls.Add(Me.lbl_NG2)
        Me.fra_Cost.Controls.Add(Me.lbl_NG1)
        Me.fra_Cost.Controls.Add(Me.lbl_Elec2)
        Me.fra_Cost.Controls.Add(Me.lbl_Elec1)
        Me.fra_Cost.Location = New System.Drawing.Point(627, 337)
        Me.fra_Cost.Name = "fra_Cost"
        Me.fra_Cost.Size = New System.Drawing.Size(131, 251)
        Me.fra_Cost.TabIndex = 6
        Me.fra_Cost.TabStop = False
        Me.fra_Cost.Text = "Energy Cost Data"
        Me.fra_Cost.Visible = False
        '
        'txt_NGCost
        '
        Me.txt_NGCost.Location = New System.Drawing.Point(23, 153)
        Me.txt_NGCost.Name = "txt_NGCost"
        Me.txt_NGCost.Size = New System.Drawing.Size(76, 20)
        Me.txt_NGCost.TabIndex = 1
        '
        'txt_ElecCost
        '
        Me.txt_ElecCost.Location = New System.Drawing.Point(23, 65)
        Me.txt_ElecCost.Name = "txt_ElecCost"
        Me.txt_ElecCost.Size = New System.Drawing.Size(76, 20)
        Me.txt_ElecCost.TabIndex = 0
        '
        'lbl_NG2
        '
        Me.lbl_NG2.AutoSize = True
        Me.lbl_NG2.Location = New System.Drawing.Point(30, 177)
        Me.lbl_NG2.Name = "lbl_NG2"
        Me.lbl_NG2.Size = New System.Drawing.Size(58, 13)
        Me.lbl_NG2.TabIndex = 3
        Me.lbl_NG2.Text = "[$/MMBtu]"
        '
        'lbl_NG1
        '
        Me.lbl_NG1.AutoSize = True
        Me.lbl_NG1.Location = New System.Drawing.Point(20, 137)
        Me.lbl_NG1.Name = "lbl_NG1"
        Me.lbl_NG1.Size = New System.Drawing.Size(90, 13)
        Me.lbl_NG1.TabIndex = 2
        Me.lbl_NG1.Text = "Natural Gas Cost:"
        Me.lbl_NG1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Elec2
        '
        Me.lbl_Elec2.AutoSize = True
        Me.lbl_Elec2.Location = New System.Drawing.Point(36, 88)
        Me.lbl_Elec2.Name = "lbl_Elec2"
        Me.lbl_Elec2.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Elec2.TabIndex = 1
        Me.lbl_Elec2.Text = "[$/kWh]"
        '
        'lbl_Elec1
        '
        Me.lbl_Elec1.AutoSize = True
        Me.lbl_Elec1.Location = New System.Drawing.Point(20, 49)
        Me.lbl_Elec1.Name = "lbl_Elec1"
        Me.lbl_Elec1.Size = New System.Drawing.Size(79, 13)
        Me.lbl_Elec1.TabIndex = 0
        Me.lbl_Elec1.Text = "Electricity Cost:"
        '
        'cmd_WeatherUpload
        '
        Me.cmd_WeatherUpload.Location = New System.Drawing.Point(175, 594)
        Me.cmd_WeatherUpload.Name = "cmd_WeatherUpload"
        Me.cmd_WeatherUpload.Size = New System.Drawing.Size(112, 52)
        Me.cmd_WeatherUpload.TabIndex = 7
        Me.cmd_WeatherUpload.Text = "Weather Upload"
        Me.cmd_WeatherUpload.UseVisualStyleBackColor = True
        '
        'cmd_DefineChiller
        '
        Me.cmd_DefineChiller.Location = New System.Drawing.Point(293, 594)
        Me.cmd_DefineChiller.Name = "cmd_DefineChiller"
        Me.cmd_DefineChiller.Size = New System.Drawing.Size(112, 52)
        Me.cmd_DefineChiller.TabIndex = 8
        Me.cmd_DefineChiller.Text = "Define Chillers"
        Me.cmd_DefineChiller.UseVisualStyleBackColor = True
        '
        'cmd_OpSchedule
        '
        Me.cmd_OpSchedule.Location = New System.Drawing.Point(411, 594)
        Me.cmd_OpSchedule.Name = "cmd_OpSchedule"
        Me.cmd_OpSchedule.Size = New System.Drawing.Size(112, 52)
        Me.cmd_OpSchedule.TabIndex = 9
        Me.cmd_OpSchedule.Text = "Go to Operating Schedule Screen"
        Me.cmd_OpSchedule.UseVisualStyleBackColor = True
        Me.cmd_OpSchedule.Visible = False
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Location = New System.Drawing.Point(647, 594)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(112, 52)
        Me.cmd_Exit.TabIndex = 11
        Me.cmd_Exit.Text = "Exit Program"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_Restart
        '
        Me.cmd_Restart.Location = New System.Drawing.Point(529, 594)
        Me.cmd_Restart.Name = "cmd_Restart"
        Me.cmd_Restart.Size = New System.Drawing.Size(112, 52)
        Me.cmd_Restart.TabIndex = 10
        Me.cmd_Restart.Text = "Restart Screen"
        Me.cmd_Restart.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = System.Drawing.SystemIcons.Question.ToBitmap()
        Me.PictureBox1.Location = New System.Drawing.Point(18, 623)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'frm_Input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 656)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmd_Restart)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_OpSchedule)
        Me.Controls.Add(Me.cmd_DefineChiller)
        Me.Controls.Add(Me.cmd_WeatherUpload)
        Me.Controls.Add(Me.fra_Cost)
        Me.Controls.Add(Me.fra_CurrentChiller)
        Me.Controls.Add(Me.fra_Pumps)
        Me.Controls.Add(Me.fra_Tower)
        Me.Controls.Add(Me.fra_Basics)
        Me.Controls.Add(Me.fra_AirCooled)
        Me.Controls.Add(Me.fra_WaterCooled)
        Me.Name = "frm_Input"
        Me.Text = "Input Screen"
        Me.fra_Basics.ResumeLayout(False)
        Me.fra_Basics.PerformLayout()
        Me.fra_WaterCooled.ResumeLayout(False)
        Me.fra_WaterCooled.PerformLayout()
        Me.fra_AirCooled.ResumeLayout(False)
        Me.fra_AirCooled.PerformLayout()
        Me.fra_Tower.ResumeLayout(False)
        Me.fra_Tower.PerformLayout()
        Me.fra_Pumps.ResumeLayout(False)
        Me.fra_Pumps.PerformLayout()
        Me.fra_CurrentChiller.ResumeLayout(False)
        Me.fra_CurrentChiller.PerformLayout()
        Me.fra_Chiller5.ResumeLayout(False)
        Me.fra_Chiller5.PerformLayout()
        Me.fra_Chiller4.ResumeLayout(False)
        Me.fra_Chiller4.PerformLayout()
        Me.fra_Chiller3.ResumeLayout(False)
        Me.fra_Chiller3.PerformLayout()
        Me.fra_Chiller2.ResumeLayout(False)
        Me.fra_Chiller2.PerformLayout()
        Me.fra_Chiller1.ResumeLayout(False)
        Me.fra_Chiller1.PerformLayout()
        Me.fra_Cost.ResumeLayout(False)
        Me.fra_Cost.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fra_Basics As System.Windows.Forms.GroupBox
    Friend WithEvents fra_WaterCooled As System.Windows.Forms.GroupBox
    Friend WithEvents fra_Tower As System.Windows.Forms.GroupBox
    Friend WithEvents fra_Pumps As System.Windows.Forms.GroupBox
    Friend WithEvents fra_CurrentChiller As System.Windows.Forms.GroupBox
    Friend WithEvents fra_Cost As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_Basics_OK As System.Windows.Forms.Button
    Friend WithEvents txt_CoolType As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CHWT As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NC As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Location As System.Windows.Forms.Label
    Friend WithEvents lbl_CoolType As System.Windows.Forms.Label
    Friend WithEvents lbl_CHWT1 As System.Windows.Forms.Label
    Friend WithEvents lbl_NC As System.Windows.Forms.Label
    Friend WithEvents lbl_CWT As System.Windows.Forms.Label
    Friend WithEvents cbo_Follow As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CWT As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CWT_YN As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_WaterCooled_OK As System.Windows.Forms.Button
    Friend WithEvents lbl_CWT_Value1 As System.Windows.Forms.Label
    Friend WithEvents lbl_CWT_YN As System.Windows.Forms.Label
    Friend WithEvents lbl_Follow1 As System.Windows.Forms.Label
    Friend WithEvents lbl_CHWT2 As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerType As System.Windows.Forms.Label
    Friend WithEvents cbo_FanType As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FanNum As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TowerTonnage As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TowerSizing As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FanHP As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TowerNum As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TowerType As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_TowerNum As System.Windows.Forms.Label
    Friend WithEvents lbl_FanType As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerTonnage As System.Windows.Forms.Label
    Friend WithEvents lbl_FanHP As System.Windows.Forms.Label
    Friend WithEvents lbl_FanNum1 As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerSizing As System.Windows.Forms.Label
    Friend WithEvents lbl_CWT_Value2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Follow2 As System.Windows.Forms.Label
    Friend WithEvents cbo_CWMotorEff As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CWPumpEff As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CWPumpMotorSize As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CWPumpFlow As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CWVariable_YN As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CHWMotorEff As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CHWPumpEff As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CHWPumpMotorSize As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_MotorEff As System.Windows.Forms.Label
    Friend WithEvents lbl_PumpEff As System.Windows.Forms.Label
    Friend WithEvents lbl_PumpMotorSize As System.Windows.Forms.Label
    Friend WithEvents lbl_Flow As System.Windows.Forms.Label
    Friend WithEvents lbl_PumpVariable_YN As System.Windows.Forms.Label
    Friend WithEvents lbl_CWInfo As System.Windows.Forms.Label
    Friend WithEvents lbl_CHWInfo As System.Windows.Forms.Label
    Friend WithEvents cmd_Tower_OK As System.Windows.Forms.Button
    Friend WithEvents cbo_CHWVariable_YN As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_CHWPumpFlow As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_Pump_OK As System.Windows.Forms.Button
    Friend WithEvents lbl_Age As System.Windows.Forms.Label
    Friend WithEvents lbl_FLE1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Capacity As System.Windows.Forms.Label
    Friend WithEvents lbl_FLE_YN1 As System.Windows.Forms.Label
    Friend WithEvents lbl_CompType As System.Windows.Forms.Label
    Friend WithEvents fra_Chiller5 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_Age5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Capacity5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE_YN5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Compressor5 As System.Windows.Forms.ComboBox
    Friend WithEvents fra_Chiller4 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_Age4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Capacity4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE_YN4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Compressor4 As System.Windows.Forms.ComboBox
    Friend WithEvents fra_Chiller3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_Age3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Capacity3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE_YN3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Compressor3 As System.Windows.Forms.ComboBox
    Friend WithEvents fra_Chiller2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_Age2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Capacity2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE_YN2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Compressor2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_Chillers_OK As System.Windows.Forms.Button
    Friend WithEvents fra_Chiller1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_Age1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Capacity1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FLE_YN1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Compressor1 As System.Windows.Forms.ComboBox
    Friend WithEvents txt_NGCost As System.Windows.Forms.TextBox
    Friend WithEvents txt_ElecCost As System.Windows.Forms.TextBox
    Friend WithEvents lbl_NG2 As System.Windows.Forms.Label
    Friend WithEvents lbl_NG1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Elec2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Elec1 As System.Windows.Forms.Label
    Friend WithEvents cmd_OpSchedule As System.Windows.Forms.Button
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_Restart As System.Windows.Forms.Button
    Friend WithEvents fra_AirCooled As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_OADT2 As System.Windows.Forms.Label
    Friend WithEvents lbl_indoor2 As System.Windows.Forms.Label
    Friend WithEvents lbl_AirFollow2 As System.Windows.Forms.Label
    Friend WithEvents cbo_AirFollow As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_indoor As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_AC_Source As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_WeatherUpload As System.Windows.Forms.Button
    Friend WithEvents cmd_DefineChiller As System.Windows.Forms.Button
End Class
