<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SystemGraphicOutput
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
        Dim lbl_Chillers As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_SystemGraphicOutput))
        Dim lbl_CHWPump As System.Windows.Forms.Label
        Me.txt_kWTon2 = New System.Windows.Forms.TextBox()
        Me.txt_kWTon3 = New System.Windows.Forms.TextBox()
        Me.txt_kWTon4 = New System.Windows.Forms.TextBox()
        Me.txt_kWTon5 = New System.Windows.Forms.TextBox()
        Me.txt_kWTon1 = New System.Windows.Forms.TextBox()
        Me.Pic_AC5Chillers = New System.Windows.Forms.PictureBox()
        Me.Pic_AC4Chillers = New System.Windows.Forms.PictureBox()
        Me.Pic_AC3Chillers = New System.Windows.Forms.PictureBox()
        Me.Pic_AC2Chillers = New System.Windows.Forms.PictureBox()
        Me.Pic_AC1Chiller = New System.Windows.Forms.PictureBox()
        Me.Pic_FC5Chillers_2Towers = New System.Windows.Forms.PictureBox()
        Me.Pic_FC4Chillers_2Towers = New System.Windows.Forms.PictureBox()
        Me.Pic_FC3Chillers_2Towers = New System.Windows.Forms.PictureBox()
        Me.Pic_FC2Chillers_2Towers = New System.Windows.Forms.PictureBox()
        Me.Pic_FC5Chillers_1Tower = New System.Windows.Forms.PictureBox()
        Me.Pic_FC4Chillers_1Tower = New System.Windows.Forms.PictureBox()
        Me.Pic_FC3Chillers_1Tower = New System.Windows.Forms.PictureBox()
        Me.Pic_FC2Chillers_1Tower = New System.Windows.Forms.PictureBox()
        Me.Pic_FC1Chiller_1Tower = New System.Windows.Forms.PictureBox()
        Me.Pic_5Chillers_2Towers = New System.Windows.Forms.PictureBox()
        Me.Pic_4Chillers_2Towers = New System.Windows.Forms.PictureBox()
        Me.Pic_3Chillers_2Towers = New System.Windows.Forms.PictureBox()
        Me.Pic_2Chillers_2Towers = New System.Windows.Forms.PictureBox()
        Me.Pic_5Chillers_1Tower = New System.Windows.Forms.PictureBox()
        Me.Pic_4Chillers_1Tower = New System.Windows.Forms.PictureBox()
        Me.Pic_3Chillers_1Tower = New System.Windows.Forms.PictureBox()
        Me.Pic_2Chillers_1Tower = New System.Windows.Forms.PictureBox()
        Me.txt_FreeCool = New System.Windows.Forms.TextBox()
        Me.txt_TowerSize = New System.Windows.Forms.TextBox()
        Me.txt_Chiller2 = New System.Windows.Forms.TextBox()
        Me.txt_Chiller3 = New System.Windows.Forms.TextBox()
        Me.txt_Chiller4 = New System.Windows.Forms.TextBox()
        Me.txt_Chiller5 = New System.Windows.Forms.TextBox()
        Me.txt_Chiller1 = New System.Windows.Forms.TextBox()
        Me.cmd_HideSystemGraphic = New System.Windows.Forms.Button()
        Me.txt_TowerFanHP = New System.Windows.Forms.TextBox()
        Me.txt_TowerType = New System.Windows.Forms.TextBox()
        Me.txt_TowerFanNum = New System.Windows.Forms.TextBox()
        Me.txt_TowerNum = New System.Windows.Forms.TextBox()
        Me.lbl_CoolingTower = New System.Windows.Forms.Label()
        Me.txt_CWPumpHP = New System.Windows.Forms.TextBox()
        Me.txt_CWPumpFlow = New System.Windows.Forms.TextBox()
        Me.txt_CWPumpEfficiency = New System.Windows.Forms.TextBox()
        Me.txt_CWT = New System.Windows.Forms.TextBox()
        Me.txt_CWMotorEfficiency = New System.Windows.Forms.TextBox()
        Me.lbl_CWPump = New System.Windows.Forms.Label()
        Me.txt_CHWPumpHP = New System.Windows.Forms.TextBox()
        Me.txt_CHWPumpFlow = New System.Windows.Forms.TextBox()
        Me.txt_CHWPumpEfficiency = New System.Windows.Forms.TextBox()
        Me.txt_CHWT = New System.Windows.Forms.TextBox()
        Me.txt_CHWMotorEfficiency = New System.Windows.Forms.TextBox()
        Me.Pic_1Chiller_1Tower = New System.Windows.Forms.PictureBox()
        Me.txt_ElecCost = New System.Windows.Forms.TextBox()
        Me.txt_Location = New System.Windows.Forms.TextBox()
        Me.txt_NGCost = New System.Windows.Forms.TextBox()
        Me.txt_CoolType = New System.Windows.Forms.TextBox()
        lbl_Chillers = New System.Windows.Forms.Label()
        lbl_CHWPump = New System.Windows.Forms.Label()
        CType(Me.Pic_AC5Chillers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_AC4Chillers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_AC3Chillers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_AC2Chillers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_AC1Chiller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC5Chillers_2Towers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC4Chillers_2Towers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC3Chillers_2Towers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC2Chillers_2Towers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC5Chillers_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC4Chillers_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC3Chillers_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC2Chillers_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_FC1Chiller_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_5Chillers_2Towers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_4Chillers_2Towers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_3Chillers_2Towers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_2Chillers_2Towers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_5Chillers_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_4Chillers_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_3Chillers_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_2Chillers_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_1Chiller_1Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Chillers
        '
        lbl_Chillers.AutoSize = True
        lbl_Chillers.BackColor = System.Drawing.Color.White
        lbl_Chillers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl_Chillers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl_Chillers.ForeColor = System.Drawing.Color.Black
        lbl_Chillers.Location = New System.Drawing.Point(9, 30)
        lbl_Chillers.Name = "lbl_Chillers"
        lbl_Chillers.Size = New System.Drawing.Size(62, 18)
        lbl_Chillers.TabIndex = 168
        lbl_Chillers.Text = "Chillers"
        '
        'lbl_CHWPump
        '
        lbl_CHWPump.AutoSize = True
        lbl_CHWPump.BackColor = System.Drawing.Color.White
        lbl_CHWPump.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl_CHWPump.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl_CHWPump.ForeColor = System.Drawing.Color.Blue
        lbl_CHWPump.Location = New System.Drawing.Point(651, 107)
        lbl_CHWPump.Name = "lbl_CHWPump"
        lbl_CHWPump.Size = New System.Drawing.Size(154, 18)
        lbl_CHWPump.TabIndex = 154
        lbl_CHWPump.Text = "Chilled Water Pumps"
        '
        'txt_kWTon2
        '
        Me.txt_kWTon2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_kWTon2.Location = New System.Drawing.Point(243, 56)
        Me.txt_kWTon2.Name = "txt_kWTon2"
        Me.txt_kWTon2.Size = New System.Drawing.Size(152, 20)
        Me.txt_kWTon2.TabIndex = 202
        Me.txt_kWTon2.TabStop = False
        Me.txt_kWTon2.Text = "kW/Ton Full Load"
        Me.txt_kWTon2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_kWTon2.Visible = False
        '
        'txt_kWTon3
        '
        Me.txt_kWTon3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_kWTon3.Location = New System.Drawing.Point(401, 56)
        Me.txt_kWTon3.Name = "txt_kWTon3"
        Me.txt_kWTon3.Size = New System.Drawing.Size(152, 20)
        Me.txt_kWTon3.TabIndex = 201
        Me.txt_kWTon3.TabStop = False
        Me.txt_kWTon3.Text = "kW/Ton Full Load"
        Me.txt_kWTon3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_kWTon3.Visible = False
        '
        'txt_kWTon4
        '
        Me.txt_kWTon4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_kWTon4.Location = New System.Drawing.Point(559, 56)
        Me.txt_kWTon4.Name = "txt_kWTon4"
        Me.txt_kWTon4.Size = New System.Drawing.Size(152, 20)
        Me.txt_kWTon4.TabIndex = 200
        Me.txt_kWTon4.TabStop = False
        Me.txt_kWTon4.Text = "kW/Ton Full Load"
        Me.txt_kWTon4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_kWTon4.Visible = False
        '
        'txt_kWTon5
        '
        Me.txt_kWTon5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_kWTon5.Location = New System.Drawing.Point(717, 56)
        Me.txt_kWTon5.Name = "txt_kWTon5"
        Me.txt_kWTon5.Size = New System.Drawing.Size(152, 20)
        Me.txt_kWTon5.TabIndex = 199
        Me.txt_kWTon5.TabStop = False
        Me.txt_kWTon5.Text = "kW/Ton Full Load"
        Me.txt_kWTon5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_kWTon5.Visible = False
        '
        'txt_kWTon1
        '
        Me.txt_kWTon1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_kWTon1.Location = New System.Drawing.Point(85, 56)
        Me.txt_kWTon1.Name = "txt_kWTon1"
        Me.txt_kWTon1.Size = New System.Drawing.Size(152, 20)
        Me.txt_kWTon1.TabIndex = 198
        Me.txt_kWTon1.TabStop = False
        Me.txt_kWTon1.Text = "kW/Ton Full Load"
        Me.txt_kWTon1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pic_AC5Chillers
        '
        Me.Pic_AC5Chillers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_AC5Chillers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_AC5Chillers.ErrorImage = Nothing
        Me.Pic_AC5Chillers.Image = CType(resources.GetObject("Pic_AC5Chillers.Image"), System.Drawing.Image)
        Me.Pic_AC5Chillers.Location = New System.Drawing.Point(11, 82)
        Me.Pic_AC5Chillers.Name = "Pic_AC5Chillers"
        Me.Pic_AC5Chillers.Size = New System.Drawing.Size(623, 540)
        Me.Pic_AC5Chillers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_AC5Chillers.TabIndex = 197
        Me.Pic_AC5Chillers.TabStop = False
        Me.Pic_AC5Chillers.Visible = False
        '
        'Pic_AC4Chillers
        '
        Me.Pic_AC4Chillers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_AC4Chillers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_AC4Chillers.ErrorImage = Nothing
        Me.Pic_AC4Chillers.Image = CType(resources.GetObject("Pic_AC4Chillers.Image"), System.Drawing.Image)
        Me.Pic_AC4Chillers.Location = New System.Drawing.Point(11, 81)
        Me.Pic_AC4Chillers.Name = "Pic_AC4Chillers"
        Me.Pic_AC4Chillers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_AC4Chillers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_AC4Chillers.TabIndex = 196
        Me.Pic_AC4Chillers.TabStop = False
        Me.Pic_AC4Chillers.Visible = False
        '
        'Pic_AC3Chillers
        '
        Me.Pic_AC3Chillers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_AC3Chillers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_AC3Chillers.ErrorImage = Nothing
        Me.Pic_AC3Chillers.Image = CType(resources.GetObject("Pic_AC3Chillers.Image"), System.Drawing.Image)
        Me.Pic_AC3Chillers.Location = New System.Drawing.Point(11, 82)
        Me.Pic_AC3Chillers.Name = "Pic_AC3Chillers"
        Me.Pic_AC3Chillers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_AC3Chillers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_AC3Chillers.TabIndex = 195
        Me.Pic_AC3Chillers.TabStop = False
        Me.Pic_AC3Chillers.Visible = False
        '
        'Pic_AC2Chillers
        '
        Me.Pic_AC2Chillers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_AC2Chillers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_AC2Chillers.ErrorImage = Nothing
        Me.Pic_AC2Chillers.Image = CType(resources.GetObject("Pic_AC2Chillers.Image"), System.Drawing.Image)
        Me.Pic_AC2Chillers.Location = New System.Drawing.Point(11, 82)
        Me.Pic_AC2Chillers.Name = "Pic_AC2Chillers"
        Me.Pic_AC2Chillers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_AC2Chillers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_AC2Chillers.TabIndex = 194
        Me.Pic_AC2Chillers.TabStop = False
        Me.Pic_AC2Chillers.Visible = False
        '
        'Pic_AC1Chiller
        '
        Me.Pic_AC1Chiller.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_AC1Chiller.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_AC1Chiller.ErrorImage = Nothing
        Me.Pic_AC1Chiller.Image = CType(resources.GetObject("Pic_AC1Chiller.Image"), System.Drawing.Image)
        Me.Pic_AC1Chiller.Location = New System.Drawing.Point(11, 82)
        Me.Pic_AC1Chiller.Name = "Pic_AC1Chiller"
        Me.Pic_AC1Chiller.Size = New System.Drawing.Size(623, 541)
        Me.Pic_AC1Chiller.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_AC1Chiller.TabIndex = 193
        Me.Pic_AC1Chiller.TabStop = False
        Me.Pic_AC1Chiller.Visible = False
        '
        'Pic_FC5Chillers_2Towers
        '
        Me.Pic_FC5Chillers_2Towers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC5Chillers_2Towers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC5Chillers_2Towers.ErrorImage = Nothing
        Me.Pic_FC5Chillers_2Towers.Image = CType(resources.GetObject("Pic_FC5Chillers_2Towers.Image"), System.Drawing.Image)
        Me.Pic_FC5Chillers_2Towers.Location = New System.Drawing.Point(11, 82)
        Me.Pic_FC5Chillers_2Towers.Name = "Pic_FC5Chillers_2Towers"
        Me.Pic_FC5Chillers_2Towers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC5Chillers_2Towers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC5Chillers_2Towers.TabIndex = 192
        Me.Pic_FC5Chillers_2Towers.TabStop = False
        Me.Pic_FC5Chillers_2Towers.Visible = False
        '
        'Pic_FC4Chillers_2Towers
        '
        Me.Pic_FC4Chillers_2Towers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC4Chillers_2Towers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC4Chillers_2Towers.ErrorImage = Nothing
        Me.Pic_FC4Chillers_2Towers.Image = CType(resources.GetObject("Pic_FC4Chillers_2Towers.Image"), System.Drawing.Image)
        Me.Pic_FC4Chillers_2Towers.Location = New System.Drawing.Point(11, 81)
        Me.Pic_FC4Chillers_2Towers.Name = "Pic_FC4Chillers_2Towers"
        Me.Pic_FC4Chillers_2Towers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC4Chillers_2Towers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC4Chillers_2Towers.TabIndex = 191
        Me.Pic_FC4Chillers_2Towers.TabStop = False
        Me.Pic_FC4Chillers_2Towers.Visible = False
        '
        'Pic_FC3Chillers_2Towers
        '
        Me.Pic_FC3Chillers_2Towers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC3Chillers_2Towers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC3Chillers_2Towers.ErrorImage = Nothing
        Me.Pic_FC3Chillers_2Towers.Image = CType(resources.GetObject("Pic_FC3Chillers_2Towers.Image"), System.Drawing.Image)
        Me.Pic_FC3Chillers_2Towers.Location = New System.Drawing.Point(11, 82)
        Me.Pic_FC3Chillers_2Towers.Name = "Pic_FC3Chillers_2Towers"
        Me.Pic_FC3Chillers_2Towers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC3Chillers_2Towers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC3Chillers_2Towers.TabIndex = 190
        Me.Pic_FC3Chillers_2Towers.TabStop = False
        Me.Pic_FC3Chillers_2Towers.Visible = False
        '
        'Pic_FC2Chillers_2Towers
        '
        Me.Pic_FC2Chillers_2Towers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC2Chillers_2Towers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC2Chillers_2Towers.ErrorImage = Nothing
        Me.Pic_FC2Chillers_2Towers.Image = CType(resources.GetObject("Pic_FC2Chillers_2Towers.Image"), System.Drawing.Image)
        Me.Pic_FC2Chillers_2Towers.Location = New System.Drawing.Point(11, 82)
        Me.Pic_FC2Chillers_2Towers.Name = "Pic_FC2Chillers_2Towers"
        Me.Pic_FC2Chillers_2Towers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC2Chillers_2Towers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC2Chillers_2Towers.TabIndex = 189
        Me.Pic_FC2Chillers_2Towers.TabStop = False
        Me.Pic_FC2Chillers_2Towers.Visible = False
        '
        'Pic_FC5Chillers_1Tower
        '
        Me.Pic_FC5Chillers_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC5Chillers_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC5Chillers_1Tower.ErrorImage = Nothing
        Me.Pic_FC5Chillers_1Tower.Image = CType(resources.GetObject("Pic_FC5Chillers_1Tower.Image"), System.Drawing.Image)
        Me.Pic_FC5Chillers_1Tower.Location = New System.Drawing.Point(11, 81)
        Me.Pic_FC5Chillers_1Tower.Name = "Pic_FC5Chillers_1Tower"
        Me.Pic_FC5Chillers_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC5Chillers_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC5Chillers_1Tower.TabIndex = 188
        Me.Pic_FC5Chillers_1Tower.TabStop = False
        Me.Pic_FC5Chillers_1Tower.Visible = False
        '
        'Pic_FC4Chillers_1Tower
        '
        Me.Pic_FC4Chillers_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC4Chillers_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC4Chillers_1Tower.ErrorImage = Nothing
        Me.Pic_FC4Chillers_1Tower.Image = CType(resources.GetObject("Pic_FC4Chillers_1Tower.Image"), System.Drawing.Image)
        Me.Pic_FC4Chillers_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_FC4Chillers_1Tower.Name = "Pic_FC4Chillers_1Tower"
        Me.Pic_FC4Chillers_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC4Chillers_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC4Chillers_1Tower.TabIndex = 187
        Me.Pic_FC4Chillers_1Tower.TabStop = False
        Me.Pic_FC4Chillers_1Tower.Visible = False
        '
        'Pic_FC3Chillers_1Tower
        '
        Me.Pic_FC3Chillers_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC3Chillers_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC3Chillers_1Tower.ErrorImage = Nothing
        Me.Pic_FC3Chillers_1Tower.Image = CType(resources.GetObject("Pic_FC3Chillers_1Tower.Image"), System.Drawing.Image)
        Me.Pic_FC3Chillers_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_FC3Chillers_1Tower.Name = "Pic_FC3Chillers_1Tower"
        Me.Pic_FC3Chillers_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC3Chillers_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC3Chillers_1Tower.TabIndex = 186
        Me.Pic_FC3Chillers_1Tower.TabStop = False
        Me.Pic_FC3Chillers_1Tower.Visible = False
        '
        'Pic_FC2Chillers_1Tower
        '
        Me.Pic_FC2Chillers_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC2Chillers_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC2Chillers_1Tower.ErrorImage = Nothing
        Me.Pic_FC2Chillers_1Tower.Image = CType(resources.GetObject("Pic_FC2Chillers_1Tower.Image"), System.Drawing.Image)
        Me.Pic_FC2Chillers_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_FC2Chillers_1Tower.Name = "Pic_FC2Chillers_1Tower"
        Me.Pic_FC2Chillers_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC2Chillers_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC2Chillers_1Tower.TabIndex = 185
        Me.Pic_FC2Chillers_1Tower.TabStop = False
        Me.Pic_FC2Chillers_1Tower.Visible = False
        '
        'Pic_FC1Chiller_1Tower
        '
        Me.Pic_FC1Chiller_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_FC1Chiller_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_FC1Chiller_1Tower.ErrorImage = Nothing
        Me.Pic_FC1Chiller_1Tower.Image = CType(resources.GetObject("Pic_FC1Chiller_1Tower.Image"), System.Drawing.Image)
        Me.Pic_FC1Chiller_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_FC1Chiller_1Tower.Name = "Pic_FC1Chiller_1Tower"
        Me.Pic_FC1Chiller_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_FC1Chiller_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_FC1Chiller_1Tower.TabIndex = 184
        Me.Pic_FC1Chiller_1Tower.TabStop = False
        Me.Pic_FC1Chiller_1Tower.Visible = False
        '
        'Pic_5Chillers_2Towers
        '
        Me.Pic_5Chillers_2Towers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_5Chillers_2Towers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_5Chillers_2Towers.ErrorImage = Nothing
        Me.Pic_5Chillers_2Towers.Image = CType(resources.GetObject("Pic_5Chillers_2Towers.Image"), System.Drawing.Image)
        Me.Pic_5Chillers_2Towers.Location = New System.Drawing.Point(11, 81)
        Me.Pic_5Chillers_2Towers.Name = "Pic_5Chillers_2Towers"
        Me.Pic_5Chillers_2Towers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_5Chillers_2Towers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_5Chillers_2Towers.TabIndex = 183
        Me.Pic_5Chillers_2Towers.TabStop = False
        Me.Pic_5Chillers_2Towers.Visible = False
        '
        'Pic_4Chillers_2Towers
        '
        Me.Pic_4Chillers_2Towers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_4Chillers_2Towers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_4Chillers_2Towers.ErrorImage = Nothing
        Me.Pic_4Chillers_2Towers.Image = CType(resources.GetObject("Pic_4Chillers_2Towers.Image"), System.Drawing.Image)
        Me.Pic_4Chillers_2Towers.Location = New System.Drawing.Point(11, 81)
        Me.Pic_4Chillers_2Towers.Name = "Pic_4Chillers_2Towers"
        Me.Pic_4Chillers_2Towers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_4Chillers_2Towers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_4Chillers_2Towers.TabIndex = 182
        Me.Pic_4Chillers_2Towers.TabStop = False
        Me.Pic_4Chillers_2Towers.Visible = False
        '
        'Pic_3Chillers_2Towers
        '
        Me.Pic_3Chillers_2Towers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_3Chillers_2Towers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_3Chillers_2Towers.ErrorImage = Nothing
        Me.Pic_3Chillers_2Towers.Image = CType(resources.GetObject("Pic_3Chillers_2Towers.Image"), System.Drawing.Image)
        Me.Pic_3Chillers_2Towers.Location = New System.Drawing.Point(11, 82)
        Me.Pic_3Chillers_2Towers.Name = "Pic_3Chillers_2Towers"
        Me.Pic_3Chillers_2Towers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_3Chillers_2Towers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_3Chillers_2Towers.TabIndex = 181
        Me.Pic_3Chillers_2Towers.TabStop = False
        Me.Pic_3Chillers_2Towers.Visible = False
        '
        'Pic_2Chillers_2Towers
        '
        Me.Pic_2Chillers_2Towers.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_2Chillers_2Towers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_2Chillers_2Towers.ErrorImage = Nothing
        Me.Pic_2Chillers_2Towers.Image = CType(resources.GetObject("Pic_2Chillers_2Towers.Image"), System.Drawing.Image)
        Me.Pic_2Chillers_2Towers.Location = New System.Drawing.Point(11, 82)
        Me.Pic_2Chillers_2Towers.Name = "Pic_2Chillers_2Towers"
        Me.Pic_2Chillers_2Towers.Size = New System.Drawing.Size(623, 541)
        Me.Pic_2Chillers_2Towers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_2Chillers_2Towers.TabIndex = 180
        Me.Pic_2Chillers_2Towers.TabStop = False
        Me.Pic_2Chillers_2Towers.Visible = False
        '
        'Pic_5Chillers_1Tower
        '
        Me.Pic_5Chillers_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_5Chillers_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_5Chillers_1Tower.ErrorImage = Nothing
        Me.Pic_5Chillers_1Tower.Image = CType(resources.GetObject("Pic_5Chillers_1Tower.Image"), System.Drawing.Image)
        Me.Pic_5Chillers_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_5Chillers_1Tower.Name = "Pic_5Chillers_1Tower"
        Me.Pic_5Chillers_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_5Chillers_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_5Chillers_1Tower.TabIndex = 179
        Me.Pic_5Chillers_1Tower.TabStop = False
        Me.Pic_5Chillers_1Tower.Visible = False
        '
        'Pic_4Chillers_1Tower
        '
        Me.Pic_4Chillers_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_4Chillers_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_4Chillers_1Tower.ErrorImage = Nothing
        Me.Pic_4Chillers_1Tower.Image = CType(resources.GetObject("Pic_4Chillers_1Tower.Image"), System.Drawing.Image)
        Me.Pic_4Chillers_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_4Chillers_1Tower.Name = "Pic_4Chillers_1Tower"
        Me.Pic_4Chillers_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_4Chillers_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_4Chillers_1Tower.TabIndex = 178
        Me.Pic_4Chillers_1Tower.TabStop = False
        Me.Pic_4Chillers_1Tower.Visible = False
        '
        'Pic_3Chillers_1Tower
        '
        Me.Pic_3Chillers_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_3Chillers_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_3Chillers_1Tower.ErrorImage = Nothing
        Me.Pic_3Chillers_1Tower.Image = CType(resources.GetObject("Pic_3Chillers_1Tower.Image"), System.Drawing.Image)
        Me.Pic_3Chillers_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_3Chillers_1Tower.Name = "Pic_3Chillers_1Tower"
        Me.Pic_3Chillers_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_3Chillers_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_3Chillers_1Tower.TabIndex = 177
        Me.Pic_3Chillers_1Tower.TabStop = False
        Me.Pic_3Chillers_1Tower.Visible = False
        '
        'Pic_2Chillers_1Tower
        '
        Me.Pic_2Chillers_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_2Chillers_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_2Chillers_1Tower.ErrorImage = Nothing
        Me.Pic_2Chillers_1Tower.Image = CType(resources.GetObject("Pic_2Chillers_1Tower.Image"), System.Drawing.Image)
        Me.Pic_2Chillers_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_2Chillers_1Tower.Name = "Pic_2Chillers_1Tower"
        Me.Pic_2Chillers_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_2Chillers_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_2Chillers_1Tower.TabIndex = 176
        Me.Pic_2Chillers_1Tower.TabStop = False
        Me.Pic_2Chillers_1Tower.Visible = False
        '
        'txt_FreeCool
        '
        Me.txt_FreeCool.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_FreeCool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FreeCool.Location = New System.Drawing.Point(651, 82)
        Me.txt_FreeCool.Name = "txt_FreeCool"
        Me.txt_FreeCool.Size = New System.Drawing.Size(172, 20)
        Me.txt_FreeCool.TabIndex = 175
        Me.txt_FreeCool.TabStop = False
        Me.txt_FreeCool.Text = "Free Cooling : Yes"
        Me.txt_FreeCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerSize
        '
        Me.txt_TowerSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TowerSize.Location = New System.Drawing.Point(651, 507)
        Me.txt_TowerSize.Name = "txt_TowerSize"
        Me.txt_TowerSize.Size = New System.Drawing.Size(172, 20)
        Me.txt_TowerSize.TabIndex = 174
        Me.txt_TowerSize.TabStop = False
        Me.txt_TowerSize.Text = "Tower Size: 30 Tons"
        Me.txt_TowerSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Chiller2
        '
        Me.txt_Chiller2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Chiller2.Location = New System.Drawing.Point(243, 30)
        Me.txt_Chiller2.Name = "txt_Chiller2"
        Me.txt_Chiller2.Size = New System.Drawing.Size(152, 20)
        Me.txt_Chiller2.TabIndex = 173
        Me.txt_Chiller2.TabStop = False
        Me.txt_Chiller2.Text = "Reciprocating: 50 Tons"
        Me.txt_Chiller2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Chiller3
        '
        Me.txt_Chiller3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Chiller3.Location = New System.Drawing.Point(401, 30)
        Me.txt_Chiller3.Name = "txt_Chiller3"
        Me.txt_Chiller3.Size = New System.Drawing.Size(152, 20)
        Me.txt_Chiller3.TabIndex = 172
        Me.txt_Chiller3.TabStop = False
        Me.txt_Chiller3.Text = "Reciprocating: 50 Tons"
        Me.txt_Chiller3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Chiller4
        '
        Me.txt_Chiller4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Chiller4.Location = New System.Drawing.Point(559, 30)
        Me.txt_Chiller4.Name = "txt_Chiller4"
        Me.txt_Chiller4.Size = New System.Drawing.Size(152, 20)
        Me.txt_Chiller4.TabIndex = 171
        Me.txt_Chiller4.TabStop = False
        Me.txt_Chiller4.Text = "Reciprocating: 50 Tons"
        Me.txt_Chiller4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Chiller5
        '
        Me.txt_Chiller5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Chiller5.Location = New System.Drawing.Point(717, 30)
        Me.txt_Chiller5.Name = "txt_Chiller5"
        Me.txt_Chiller5.Size = New System.Drawing.Size(152, 20)
        Me.txt_Chiller5.TabIndex = 170
        Me.txt_Chiller5.TabStop = False
        Me.txt_Chiller5.Text = "Reciprocating: 50 Tons"
        Me.txt_Chiller5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Chiller1
        '
        Me.txt_Chiller1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Chiller1.Location = New System.Drawing.Point(85, 30)
        Me.txt_Chiller1.Name = "txt_Chiller1"
        Me.txt_Chiller1.Size = New System.Drawing.Size(152, 20)
        Me.txt_Chiller1.TabIndex = 169
        Me.txt_Chiller1.TabStop = False
        Me.txt_Chiller1.Text = "Reciprocating: 50 Tons"
        Me.txt_Chiller1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_HideSystemGraphic
        '
        Me.cmd_HideSystemGraphic.Location = New System.Drawing.Point(651, 584)
        Me.cmd_HideSystemGraphic.Name = "cmd_HideSystemGraphic"
        Me.cmd_HideSystemGraphic.Size = New System.Drawing.Size(172, 27)
        Me.cmd_HideSystemGraphic.TabIndex = 167
        Me.cmd_HideSystemGraphic.Text = "Return To Previous Screen"
        Me.cmd_HideSystemGraphic.UseVisualStyleBackColor = True
        '
        'txt_TowerFanHP
        '
        Me.txt_TowerFanHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TowerFanHP.Location = New System.Drawing.Point(651, 533)
        Me.txt_TowerFanHP.Name = "txt_TowerFanHP"
        Me.txt_TowerFanHP.Size = New System.Drawing.Size(172, 20)
        Me.txt_TowerFanHP.TabIndex = 166
        Me.txt_TowerFanHP.TabStop = False
        Me.txt_TowerFanHP.Text = "Fan Size: 30 hp"
        Me.txt_TowerFanHP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerType
        '
        Me.txt_TowerType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TowerType.Location = New System.Drawing.Point(651, 456)
        Me.txt_TowerType.Name = "txt_TowerType"
        Me.txt_TowerType.Size = New System.Drawing.Size(172, 20)
        Me.txt_TowerType.TabIndex = 165
        Me.txt_TowerType.TabStop = False
        Me.txt_TowerType.Text = "Type: 3-Cell, 1 speed"
        Me.txt_TowerType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerFanNum
        '
        Me.txt_TowerFanNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TowerFanNum.Location = New System.Drawing.Point(651, 558)
        Me.txt_TowerFanNum.Name = "txt_TowerFanNum"
        Me.txt_TowerFanNum.Size = New System.Drawing.Size(172, 20)
        Me.txt_TowerFanNum.TabIndex = 164
        Me.txt_TowerFanNum.TabStop = False
        Me.txt_TowerFanNum.Text = "Number of Fans: 1"
        Me.txt_TowerFanNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerNum
        '
        Me.txt_TowerNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TowerNum.Location = New System.Drawing.Point(651, 482)
        Me.txt_TowerNum.Name = "txt_TowerNum"
        Me.txt_TowerNum.Size = New System.Drawing.Size(172, 20)
        Me.txt_TowerNum.TabIndex = 163
        Me.txt_TowerNum.TabStop = False
        Me.txt_TowerNum.Text = "Number of Towers: 1"
        Me.txt_TowerNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_CoolingTower
        '
        Me.lbl_CoolingTower.AutoSize = True
        Me.lbl_CoolingTower.BackColor = System.Drawing.Color.White
        Me.lbl_CoolingTower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_CoolingTower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CoolingTower.ForeColor = System.Drawing.Color.Black
        Me.lbl_CoolingTower.Location = New System.Drawing.Point(651, 431)
        Me.lbl_CoolingTower.Name = "lbl_CoolingTower"
        Me.lbl_CoolingTower.Size = New System.Drawing.Size(110, 18)
        Me.lbl_CoolingTower.TabIndex = 162
        Me.lbl_CoolingTower.Text = "Cooling Tower"
        Me.lbl_CoolingTower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_CWPumpHP
        '
        Me.txt_CWPumpHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CWPumpHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CWPumpHP.Location = New System.Drawing.Point(651, 295)
        Me.txt_CWPumpHP.Name = "txt_CWPumpHP"
        Me.txt_CWPumpHP.Size = New System.Drawing.Size(48, 21)
        Me.txt_CWPumpHP.TabIndex = 161
        Me.txt_CWPumpHP.TabStop = False
        Me.txt_CWPumpHP.Text = " X hp"
        Me.txt_CWPumpHP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWPumpFlow
        '
        Me.txt_CWPumpFlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CWPumpFlow.Location = New System.Drawing.Point(651, 374)
        Me.txt_CWPumpFlow.Name = "txt_CWPumpFlow"
        Me.txt_CWPumpFlow.Size = New System.Drawing.Size(172, 20)
        Me.txt_CWPumpFlow.TabIndex = 160
        Me.txt_CWPumpFlow.TabStop = False
        Me.txt_CWPumpFlow.Text = "CW Pump Flow: X GPM/Ton"
        Me.txt_CWPumpFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWPumpEfficiency
        '
        Me.txt_CWPumpEfficiency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CWPumpEfficiency.Location = New System.Drawing.Point(651, 322)
        Me.txt_CWPumpEfficiency.Name = "txt_CWPumpEfficiency"
        Me.txt_CWPumpEfficiency.Size = New System.Drawing.Size(172, 20)
        Me.txt_CWPumpEfficiency.TabIndex = 159
        Me.txt_CWPumpEfficiency.TabStop = False
        Me.txt_CWPumpEfficiency.Text = "CW Pump Efficiency : 80%"
        Me.txt_CWPumpEfficiency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWT
        '
        Me.txt_CWT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CWT.Location = New System.Drawing.Point(651, 399)
        Me.txt_CWT.Name = "txt_CWT"
        Me.txt_CWT.Size = New System.Drawing.Size(172, 20)
        Me.txt_CWT.TabIndex = 158
        Me.txt_CWT.TabStop = False
        Me.txt_CWT.Text = "CWT = 85 F"
        Me.txt_CWT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CWMotorEfficiency
        '
        Me.txt_CWMotorEfficiency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CWMotorEfficiency.Location = New System.Drawing.Point(651, 348)
        Me.txt_CWMotorEfficiency.Name = "txt_CWMotorEfficiency"
        Me.txt_CWMotorEfficiency.Size = New System.Drawing.Size(172, 20)
        Me.txt_CWMotorEfficiency.TabIndex = 157
        Me.txt_CWMotorEfficiency.TabStop = False
        Me.txt_CWMotorEfficiency.Text = "CW Motor Efficiency: 90%"
        Me.txt_CWMotorEfficiency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_CWPump
        '
        Me.lbl_CWPump.AutoSize = True
        Me.lbl_CWPump.BackColor = System.Drawing.Color.White
        Me.lbl_CWPump.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_CWPump.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CWPump.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_CWPump.Location = New System.Drawing.Point(651, 270)
        Me.lbl_CWPump.Name = "lbl_CWPump"
        Me.lbl_CWPump.Size = New System.Drawing.Size(181, 18)
        Me.lbl_CWPump.TabIndex = 156
        Me.lbl_CWPump.Text = "Condenser Water Pumps"
        Me.lbl_CWPump.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_CHWPumpHP
        '
        Me.txt_CHWPumpHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CHWPumpHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CHWPumpHP.Location = New System.Drawing.Point(651, 132)
        Me.txt_CHWPumpHP.Name = "txt_CHWPumpHP"
        Me.txt_CHWPumpHP.Size = New System.Drawing.Size(48, 21)
        Me.txt_CHWPumpHP.TabIndex = 155
        Me.txt_CHWPumpHP.TabStop = False
        Me.txt_CHWPumpHP.Text = " X hp"
        Me.txt_CHWPumpHP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWPumpFlow
        '
        Me.txt_CHWPumpFlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CHWPumpFlow.Location = New System.Drawing.Point(651, 211)
        Me.txt_CHWPumpFlow.Name = "txt_CHWPumpFlow"
        Me.txt_CHWPumpFlow.Size = New System.Drawing.Size(162, 20)
        Me.txt_CHWPumpFlow.TabIndex = 153
        Me.txt_CHWPumpFlow.TabStop = False
        Me.txt_CHWPumpFlow.Text = "CHW Pump Flow: X GPM/Ton"
        Me.txt_CHWPumpFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWPumpEfficiency
        '
        Me.txt_CHWPumpEfficiency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CHWPumpEfficiency.Location = New System.Drawing.Point(651, 159)
        Me.txt_CHWPumpEfficiency.Name = "txt_CHWPumpEfficiency"
        Me.txt_CHWPumpEfficiency.Size = New System.Drawing.Size(162, 20)
        Me.txt_CHWPumpEfficiency.TabIndex = 152
        Me.txt_CHWPumpEfficiency.TabStop = False
        Me.txt_CHWPumpEfficiency.Text = "CHW Pump Efficiency : 80%"
        Me.txt_CHWPumpEfficiency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWT
        '
        Me.txt_CHWT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CHWT.Location = New System.Drawing.Point(651, 236)
        Me.txt_CHWT.Name = "txt_CHWT"
        Me.txt_CHWT.Size = New System.Drawing.Size(162, 20)
        Me.txt_CHWT.TabIndex = 151
        Me.txt_CHWT.TabStop = False
        Me.txt_CHWT.Text = "CHWT = 45 F"
        Me.txt_CHWT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CHWMotorEfficiency
        '
        Me.txt_CHWMotorEfficiency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CHWMotorEfficiency.Location = New System.Drawing.Point(651, 185)
        Me.txt_CHWMotorEfficiency.Name = "txt_CHWMotorEfficiency"
        Me.txt_CHWMotorEfficiency.Size = New System.Drawing.Size(162, 20)
        Me.txt_CHWMotorEfficiency.TabIndex = 150
        Me.txt_CHWMotorEfficiency.TabStop = False
        Me.txt_CHWMotorEfficiency.Text = "CHW Motor Efficiency: 90%"
        Me.txt_CHWMotorEfficiency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pic_1Chiller_1Tower
        '
        Me.Pic_1Chiller_1Tower.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Pic_1Chiller_1Tower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_1Chiller_1Tower.ErrorImage = Nothing
        Me.Pic_1Chiller_1Tower.Image = CType(resources.GetObject("Pic_1Chiller_1Tower.Image"), System.Drawing.Image)
        Me.Pic_1Chiller_1Tower.Location = New System.Drawing.Point(11, 82)
        Me.Pic_1Chiller_1Tower.Name = "Pic_1Chiller_1Tower"
        Me.Pic_1Chiller_1Tower.Size = New System.Drawing.Size(623, 541)
        Me.Pic_1Chiller_1Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_1Chiller_1Tower.TabIndex = 149
        Me.Pic_1Chiller_1Tower.TabStop = False
        Me.Pic_1Chiller_1Tower.Visible = False
        '
        'txt_ElecCost
        '
        Me.txt_ElecCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_ElecCost.Location = New System.Drawing.Point(439, 4)
        Me.txt_ElecCost.Name = "txt_ElecCost"
        Me.txt_ElecCost.Size = New System.Drawing.Size(172, 20)
        Me.txt_ElecCost.TabIndex = 148
        Me.txt_ElecCost.TabStop = False
        Me.txt_ElecCost.Text = "Electricity Cost: "
        Me.txt_ElecCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Location
        '
        Me.txt_Location.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Location.Location = New System.Drawing.Point(56, 4)
        Me.txt_Location.Name = "txt_Location"
        Me.txt_Location.Size = New System.Drawing.Size(172, 20)
        Me.txt_Location.TabIndex = 147
        Me.txt_Location.TabStop = False
        Me.txt_Location.Text = "Location: "
        Me.txt_Location.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_NGCost
        '
        Me.txt_NGCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_NGCost.Location = New System.Drawing.Point(620, 4)
        Me.txt_NGCost.Name = "txt_NGCost"
        Me.txt_NGCost.Size = New System.Drawing.Size(172, 20)
        Me.txt_NGCost.TabIndex = 146
        Me.txt_NGCost.TabStop = False
        Me.txt_NGCost.Text = "Natural Gas Cost:"
        Me.txt_NGCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_CoolType
        '
        Me.txt_CoolType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CoolType.Location = New System.Drawing.Point(251, 4)
        Me.txt_CoolType.Name = "txt_CoolType"
        Me.txt_CoolType.Size = New System.Drawing.Size(172, 20)
        Me.txt_CoolType.TabIndex = 145
        Me.txt_CoolType.TabStop = False
        Me.txt_CoolType.Text = "Cool Type: "
        Me.txt_CoolType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_SystemGraphicOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 626)
        Me.Controls.Add(Me.txt_kWTon2)
        Me.Controls.Add(Me.txt_kWTon3)
        Me.Controls.Add(Me.txt_kWTon4)
        Me.Controls.Add(Me.txt_kWTon5)
        Me.Controls.Add(Me.txt_kWTon1)
        Me.Controls.Add(Me.Pic_AC5Chillers)
        Me.Controls.Add(Me.Pic_AC4Chillers)
        Me.Controls.Add(Me.Pic_AC3Chillers)
        Me.Controls.Add(Me.Pic_AC2Chillers)
        Me.Controls.Add(Me.Pic_AC1Chiller)
        Me.Controls.Add(Me.Pic_FC5Chillers_2Towers)
        Me.Controls.Add(Me.Pic_FC4Chillers_2Towers)
        Me.Controls.Add(Me.Pic_FC3Chillers_2Towers)
        Me.Controls.Add(Me.Pic_FC2Chillers_2Towers)
        Me.Controls.Add(Me.Pic_FC5Chillers_1Tower)
        Me.Controls.Add(Me.Pic_FC4Chillers_1Tower)
        Me.Controls.Add(Me.Pic_FC3Chillers_1Tower)
        Me.Controls.Add(Me.Pic_FC2Chillers_1Tower)
        Me.Controls.Add(Me.Pic_FC1Chiller_1Tower)
        Me.Controls.Add(Me.Pic_5Chillers_2Towers)
        Me.Controls.Add(Me.Pic_4Chillers_2Towers)
        Me.Controls.Add(Me.Pic_3Chillers_2Towers)
        Me.Controls.Add(Me.Pic_2Chillers_2Towers)
        Me.Controls.Add(Me.Pic_5Chillers_1Tower)
        Me.Controls.Add(Me.Pic_4Chillers_1Tower)
        Me.Controls.Add(Me.Pic_3Chillers_1Tower)
        Me.Controls.Add(Me.Pic_2Chillers_1Tower)
        Me.Controls.Add(Me.txt_FreeCool)
        Me.Controls.Add(Me.txt_TowerSize)
        Me.Controls.Add(Me.txt_Chiller2)
        Me.Controls.Add(Me.txt_Chiller3)
        Me.Controls.Add(Me.txt_Chiller4)
        Me.Controls.Add(Me.txt_Chiller5)
        Me.Controls.Add(Me.txt_Chiller1)
        Me.Controls.Add(lbl_Chillers)
        Me.Controls.Add(Me.cmd_HideSystemGraphic)
        Me.Controls.Add(Me.txt_TowerFanHP)
        Me.Controls.Add(Me.txt_TowerType)
        Me.Controls.Add(Me.txt_TowerFanNum)
        Me.Controls.Add(Me.txt_TowerNum)
        Me.Controls.Add(Me.lbl_CoolingTower)
        Me.Controls.Add(Me.txt_CWPumpHP)
        Me.Controls.Add(Me.txt_CWPumpFlow)
        Me.Controls.Add(Me.txt_CWPumpEfficiency)
        Me.Controls.Add(Me.txt_CWT)
        Me.Controls.Add(Me.txt_CWMotorEfficiency)
        Me.Controls.Add(Me.lbl_CWPump)
        Me.Controls.Add(Me.txt_CHWPumpHP)
        Me.Controls.Add(lbl_CHWPump)
        Me.Controls.Add(Me.txt_CHWPumpFlow)
        Me.Controls.Add(Me.txt_CHWPumpEfficiency)
        Me.Controls.Add(Me.txt_CHWT)
        Me.Controls.Add(Me.txt_CHWMotorEfficiency)
        Me.Controls.Add(Me.Pic_1Chiller_1Tower)
        Me.Controls.Add(Me.txt_ElecCost)
        Me.Controls.Add(Me.txt_Location)
        Me.Controls.Add(Me.txt_NGCost)
        Me.Controls.Add(Me.txt_CoolType)
        Me.Name = "frm_SystemGraphicOutput"
        Me.Text = "System Schematic"
        CType(Me.Pic_AC5Chillers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_AC4Chillers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_AC3Chillers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_AC2Chillers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_AC1Chiller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC5Chillers_2Towers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC4Chillers_2Towers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC3Chillers_2Towers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC2Chillers_2Towers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC5Chillers_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC4Chillers_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC3Chillers_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC2Chillers_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_FC1Chiller_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_5Chillers_2Towers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_4Chillers_2Towers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_3Chillers_2Towers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_2Chillers_2Towers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_5Chillers_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_4Chillers_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_3Chillers_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_2Chillers_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_1Chiller_1Tower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_kWTon2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_kWTon3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_kWTon4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_kWTon5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_kWTon1 As System.Windows.Forms.TextBox
    Friend WithEvents Pic_AC5Chillers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_AC4Chillers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_AC3Chillers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_AC2Chillers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_AC1Chiller As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC5Chillers_2Towers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC4Chillers_2Towers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC3Chillers_2Towers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC2Chillers_2Towers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC5Chillers_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC4Chillers_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC3Chillers_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC2Chillers_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_FC1Chiller_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_5Chillers_2Towers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_4Chillers_2Towers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_3Chillers_2Towers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_2Chillers_2Towers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_5Chillers_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_4Chillers_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_3Chillers_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_2Chillers_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents txt_FreeCool As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerSize As System.Windows.Forms.TextBox
    Friend WithEvents txt_Chiller2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Chiller3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Chiller4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Chiller5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Chiller1 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_HideSystemGraphic As System.Windows.Forms.Button
    Friend WithEvents txt_TowerFanHP As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerType As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerFanNum As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerNum As System.Windows.Forms.TextBox
    Friend WithEvents lbl_CoolingTower As System.Windows.Forms.Label
    Friend WithEvents txt_CWPumpHP As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWPumpFlow As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWPumpEfficiency As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWT As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWMotorEfficiency As System.Windows.Forms.TextBox
    Friend WithEvents lbl_CWPump As System.Windows.Forms.Label
    Friend WithEvents txt_CHWPumpHP As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWPumpFlow As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWPumpEfficiency As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWT As System.Windows.Forms.TextBox
    Friend WithEvents txt_CHWMotorEfficiency As System.Windows.Forms.TextBox
    Friend WithEvents Pic_1Chiller_1Tower As System.Windows.Forms.PictureBox
    Friend WithEvents txt_ElecCost As System.Windows.Forms.TextBox
    Friend WithEvents txt_Location As System.Windows.Forms.TextBox
    Friend WithEvents txt_NGCost As System.Windows.Forms.TextBox
    Friend WithEvents txt_CoolType As System.Windows.Forms.TextBox
End Class
