Partial Class frm_LoadScheduleNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmd_Restart = New System.Windows.Forms.Button()
        Me.cmd_Exit = New System.Windows.Forms.Button()
        Me.cmd_Output = New System.Windows.Forms.Button()
        Me.cmd_NextChiller = New System.Windows.Forms.Button()
        Me.fra_Loading = New System.Windows.Forms.GroupBox()
        Me.fra_Month11 = New System.Windows.Forms.GroupBox()
        Me.txt_Total11 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01011 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00011 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth11 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth11 = New System.Windows.Forms.Button()
        Me.fra_Month9 = New System.Windows.Forms.GroupBox()
        Me.txt_Total9 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01009 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00009 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth09 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth09 = New System.Windows.Forms.Button()
        Me.fra_Month10 = New System.Windows.Forms.GroupBox()
        Me.txt_Total10 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01010 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00010 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth10 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth10 = New System.Windows.Forms.Button()
        Me.fra_Month8 = New System.Windows.Forms.GroupBox()
        Me.txt_Total8 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01008 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00008 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth08 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth08 = New System.Windows.Forms.Button()
        Me.fra_Month7 = New System.Windows.Forms.GroupBox()
        Me.txt_Total7 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01007 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00007 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth07 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth07 = New System.Windows.Forms.Button()
        Me.fra_Month6 = New System.Windows.Forms.GroupBox()
        Me.txt_Total6 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01006 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00006 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth06 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth06 = New System.Windows.Forms.Button()
        Me.fra_Month5 = New System.Windows.Forms.GroupBox()
        Me.txt_Total5 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01005 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00005 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth05 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth05 = New System.Windows.Forms.Button()
        Me.fra_Month4 = New System.Windows.Forms.GroupBox()
        Me.txt_Total4 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01004 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00004 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth04 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth04 = New System.Windows.Forms.Button()
        Me.fra_Month3 = New System.Windows.Forms.GroupBox()
        Me.txt_Total3 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01003 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00003 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth03 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth03 = New System.Windows.Forms.Button()
        Me.fra_Month2 = New System.Windows.Forms.GroupBox()
        Me.txt_Total2 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01002 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00002 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth02 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth02 = New System.Windows.Forms.Button()
        Me.fra_Month1 = New System.Windows.Forms.GroupBox()
        Me.txt_Total1 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01001 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00001 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth01 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth01 = New System.Windows.Forms.Button()
        Me.fra_Month0 = New System.Windows.Forms.GroupBox()
        Me.txt_Total0 = New System.Windows.Forms.TextBox()
        Me.txt_Time_10000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_09000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_08000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_07000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_06000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_05000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_04000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_03000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_02000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_01000 = New System.Windows.Forms.TextBox()
        Me.txt_Time_00000 = New System.Windows.Forms.TextBox()
        Me.cmd_PasteMonth00 = New System.Windows.Forms.Button()
        Me.cmd_CopyMonth00 = New System.Windows.Forms.Button()
        Me.lbl_total = New System.Windows.Forms.Label()
        Me.lbl_100 = New System.Windows.Forms.Label()
        Me.lbl_90 = New System.Windows.Forms.Label()
        Me.lbl_80 = New System.Windows.Forms.Label()
        Me.lbl_70 = New System.Windows.Forms.Label()
        Me.lbl_60 = New System.Windows.Forms.Label()
        Me.lbl_50 = New System.Windows.Forms.Label()
        Me.lbl_40 = New System.Windows.Forms.Label()
        Me.lbl_30 = New System.Windows.Forms.Label()
        Me.lbl_20 = New System.Windows.Forms.Label()
        Me.lbl_10 = New System.Windows.Forms.Label()
        Me.lbl_0 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fra_CurrentChiller = New System.Windows.Forms.GroupBox()
        Me.txt_Age = New System.Windows.Forms.TextBox()
        Me.txt_Capacity = New System.Windows.Forms.TextBox()
        Me.txt_Compressor = New System.Windows.Forms.TextBox()
        Me.txt_ChillerNum = New System.Windows.Forms.TextBox()
        Me.lbl_Age = New System.Windows.Forms.Label()
        Me.lbl_Capacity = New System.Windows.Forms.Label()
        Me.lbl_Compressor = New System.Windows.Forms.Label()
        Me.lbl_ChillerNum = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fra_Loading.SuspendLayout()
        Me.fra_Month11.SuspendLayout()
        Me.fra_Month9.SuspendLayout()
        Me.fra_Month10.SuspendLayout()
        Me.fra_Month8.SuspendLayout()
        Me.fra_Month7.SuspendLayout()
        Me.fra_Month6.SuspendLayout()
        Me.fra_Month5.SuspendLayout()
        Me.fra_Month4.SuspendLayout()
        Me.fra_Month3.SuspendLayout()
        Me.fra_Month2.SuspendLayout()
        Me.fra_Month1.SuspendLayout()
        Me.fra_Month0.SuspendLayout()
        Me.fra_CurrentChiller.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_Restart
        '
        Me.cmd_Restart.Location = New System.Drawing.Point(605, 657)
        Me.cmd_Restart.Name = "cmd_Restart"
        Me.cmd_Restart.Size = New System.Drawing.Size(82, 61)
        Me.cmd_Restart.TabIndex = 4
        Me.cmd_Restart.Text = "Restart Screen"
        Me.cmd_Restart.UseVisualStyleBackColor = True
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Location = New System.Drawing.Point(693, 657)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(82, 61)
        Me.cmd_Exit.TabIndex = 5
        Me.cmd_Exit.Text = "Exit Program"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_Output
        '
        Me.cmd_Output.Location = New System.Drawing.Point(349, 657)
        Me.cmd_Output.Name = "cmd_Output"
        Me.cmd_Output.Size = New System.Drawing.Size(88, 61)
        Me.cmd_Output.TabIndex = 3
        Me.cmd_Output.Text = "Go To New Output Screen"
        Me.cmd_Output.UseVisualStyleBackColor = True
        Me.cmd_Output.Visible = False
        '
        'cmd_NextChiller
        '
        Me.cmd_NextChiller.Location = New System.Drawing.Point(13, 657)
        Me.cmd_NextChiller.Name = "cmd_NextChiller"
        Me.cmd_NextChiller.Size = New System.Drawing.Size(82, 61)
        Me.cmd_NextChiller.TabIndex = 2
        Me.cmd_NextChiller.Text = "Go To Next Chiller"
        Me.cmd_NextChiller.UseVisualStyleBackColor = True
        Me.cmd_NextChiller.Visible = False
        '
        'fra_Loading
        '
        Me.fra_Loading.Controls.Add(Me.fra_Month11)
        Me.fra_Loading.Controls.Add(Me.fra_Month9)
        Me.fra_Loading.Controls.Add(Me.fra_Month10)
        Me.fra_Loading.Controls.Add(Me.fra_Month8)
        Me.fra_Loading.Controls.Add(Me.fra_Month7)
        Me.fra_Loading.Controls.Add(Me.fra_Month6)
        Me.fra_Loading.Controls.Add(Me.fra_Month5)
        Me.fra_Loading.Controls.Add(Me.fra_Month4)
        Me.fra_Loading.Controls.Add(Me.fra_Month3)
        Me.fra_Loading.Controls.Add(Me.fra_Month2)
        Me.fra_Loading.Controls.Add(Me.fra_Month1)
        Me.fra_Loading.Controls.Add(Me.fra_Month0)
        Me.fra_Loading.Controls.Add(Me.lbl_total)
        Me.fra_Loading.Controls.Add(Me.lbl_100)
        Me.fra_Loading.Controls.Add(Me.lbl_90)
        Me.fra_Loading.Controls.Add(Me.lbl_80)
        Me.fra_Loading.Controls.Add(Me.lbl_70)
        Me.fra_Loading.Controls.Add(Me.lbl_60)
        Me.fra_Loading.Controls.Add(Me.lbl_50)
        Me.fra_Loading.Controls.Add(Me.lbl_40)
        Me.fra_Loading.Controls.Add(Me.lbl_30)
        Me.fra_Loading.Controls.Add(Me.lbl_20)
        Me.fra_Loading.Controls.Add(Me.lbl_10)
        Me.fra_Loading.Controls.Add(Me.lbl_0)
        Me.fra_Loading.Controls.Add(Me.Label6)
        Me.fra_Loading.Location = New System.Drawing.Point(13, 69)
        Me.fra_Loading.Name = "fra_Loading"
        Me.fra_Loading.Size = New System.Drawing.Size(762, 582)
        Me.fra_Loading.TabIndex = 1
        Me.fra_Loading.TabStop = False
        Me.fra_Loading.Text = "Loading Schedule"
        '
        'fra_Month11
        '
        Me.fra_Month11.Controls.Add(Me.txt_Total11)
        Me.fra_Month11.Controls.Add(Me.txt_Time_10011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_09011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_08011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_07011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_06011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_05011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_04011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_03011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_02011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_01011)
        Me.fra_Month11.Controls.Add(Me.txt_Time_00011)
        Me.fra_Month11.Controls.Add(Me.cmd_PasteMonth11)
        Me.fra_Month11.Controls.Add(Me.cmd_CopyMonth11)
        Me.fra_Month11.Location = New System.Drawing.Point(6, 530)
        Me.fra_Month11.Name = "fra_Month11"
        Me.fra_Month11.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month11.TabIndex = 12
        Me.fra_Month11.TabStop = False
        Me.fra_Month11.Text = "December"
        Me.fra_Month11.Visible = False
        '
        'txt_Total11
        '
        Me.txt_Total11.BackColor = System.Drawing.Color.Green
        Me.txt_Total11.ForeColor = System.Drawing.Color.White
        Me.txt_Total11.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total11.Name = "txt_Total11"
        Me.txt_Total11.ReadOnly = True
        Me.txt_Total11.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total11.TabIndex = 13
        Me.txt_Total11.Text = "100"
        Me.txt_Total11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10011
        '
        Me.txt_Time_10011.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10011.Name = "txt_Time_10011"
        Me.txt_Time_10011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10011.TabIndex = 12
        Me.txt_Time_10011.Text = "100"
        Me.txt_Time_10011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09011
        '
        Me.txt_Time_09011.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09011.Name = "txt_Time_09011"
        Me.txt_Time_09011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09011.TabIndex = 11
        Me.txt_Time_09011.Text = "0"
        Me.txt_Time_09011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08011
        '
        Me.txt_Time_08011.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08011.Name = "txt_Time_08011"
        Me.txt_Time_08011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08011.TabIndex = 10
        Me.txt_Time_08011.Text = "0"
        Me.txt_Time_08011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07011
        '
        Me.txt_Time_07011.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07011.Name = "txt_Time_07011"
        Me.txt_Time_07011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07011.TabIndex = 9
        Me.txt_Time_07011.Text = "0"
        Me.txt_Time_07011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06011
        '
        Me.txt_Time_06011.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06011.Name = "txt_Time_06011"
        Me.txt_Time_06011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06011.TabIndex = 8
        Me.txt_Time_06011.Text = "0"
        Me.txt_Time_06011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05011
        '
        Me.txt_Time_05011.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05011.Name = "txt_Time_05011"
        Me.txt_Time_05011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05011.TabIndex = 7
        Me.txt_Time_05011.Text = "0"
        Me.txt_Time_05011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04011
        '
        Me.txt_Time_04011.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04011.Name = "txt_Time_04011"
        Me.txt_Time_04011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04011.TabIndex = 6
        Me.txt_Time_04011.Text = "0"
        Me.txt_Time_04011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03011
        '
        Me.txt_Time_03011.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03011.Name = "txt_Time_03011"
        Me.txt_Time_03011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03011.TabIndex = 5
        Me.txt_Time_03011.Text = "0"
        Me.txt_Time_03011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02011
        '
        Me.txt_Time_02011.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02011.Name = "txt_Time_02011"
        Me.txt_Time_02011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02011.TabIndex = 4
        Me.txt_Time_02011.Text = "0"
        Me.txt_Time_02011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01011
        '
        Me.txt_Time_01011.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01011.Name = "txt_Time_01011"
        Me.txt_Time_01011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01011.TabIndex = 3
        Me.txt_Time_01011.Text = "0"
        Me.txt_Time_01011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00011
        '
        Me.txt_Time_00011.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00011.Name = "txt_Time_00011"
        Me.txt_Time_00011.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00011.TabIndex = 2
        Me.txt_Time_00011.Text = "0"
        Me.txt_Time_00011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth11
        '
        Me.cmd_PasteMonth11.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth11.Name = "cmd_PasteMonth11"
        Me.cmd_PasteMonth11.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth11.TabIndex = 1
        Me.cmd_PasteMonth11.Text = "Paste"
        Me.cmd_PasteMonth11.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth11
        '
        Me.cmd_CopyMonth11.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth11.Name = "cmd_CopyMonth11"
        Me.cmd_CopyMonth11.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth11.TabIndex = 0
        Me.cmd_CopyMonth11.Text = "Copy"
        Me.cmd_CopyMonth11.UseVisualStyleBackColor = True
        '
        'fra_Month9
        '
        Me.fra_Month9.Controls.Add(Me.txt_Total9)
        Me.fra_Month9.Controls.Add(Me.txt_Time_10009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_09009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_08009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_07009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_06009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_05009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_04009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_03009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_02009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_01009)
        Me.fra_Month9.Controls.Add(Me.txt_Time_00009)
        Me.fra_Month9.Controls.Add(Me.cmd_PasteMonth09)
        Me.fra_Month9.Controls.Add(Me.cmd_CopyMonth09)
        Me.fra_Month9.Location = New System.Drawing.Point(6, 442)
        Me.fra_Month9.Name = "fra_Month9"
        Me.fra_Month9.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month9.TabIndex = 10
        Me.fra_Month9.TabStop = False
        Me.fra_Month9.Text = "October"
        Me.fra_Month9.Visible = False
        '
        'txt_Total9
        '
        Me.txt_Total9.BackColor = System.Drawing.Color.Green
        Me.txt_Total9.ForeColor = System.Drawing.Color.White
        Me.txt_Total9.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total9.Name = "txt_Total9"
        Me.txt_Total9.ReadOnly = True
        Me.txt_Total9.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total9.TabIndex = 13
        Me.txt_Total9.Text = "100"
        Me.txt_Total9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10009
        '
        Me.txt_Time_10009.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10009.Name = "txt_Time_10009"
        Me.txt_Time_10009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10009.TabIndex = 12
        Me.txt_Time_10009.Text = "100"
        Me.txt_Time_10009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09009
        '
        Me.txt_Time_09009.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09009.Name = "txt_Time_09009"
        Me.txt_Time_09009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09009.TabIndex = 11
        Me.txt_Time_09009.Text = "0"
        Me.txt_Time_09009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08009
        '
        Me.txt_Time_08009.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08009.Name = "txt_Time_08009"
        Me.txt_Time_08009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08009.TabIndex = 10
        Me.txt_Time_08009.Text = "0"
        Me.txt_Time_08009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07009
        '
        Me.txt_Time_07009.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07009.Name = "txt_Time_07009"
        Me.txt_Time_07009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07009.TabIndex = 9
        Me.txt_Time_07009.Text = "0"
        Me.txt_Time_07009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06009
        '
        Me.txt_Time_06009.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06009.Name = "txt_Time_06009"
        Me.txt_Time_06009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06009.TabIndex = 8
        Me.txt_Time_06009.Text = "0"
        Me.txt_Time_06009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05009
        '
        Me.txt_Time_05009.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05009.Name = "txt_Time_05009"
        Me.txt_Time_05009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05009.TabIndex = 7
        Me.txt_Time_05009.Text = "0"
        Me.txt_Time_05009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04009
        '
        Me.txt_Time_04009.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04009.Name = "txt_Time_04009"
        Me.txt_Time_04009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04009.TabIndex = 6
        Me.txt_Time_04009.Text = "0"
        Me.txt_Time_04009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03009
        '
        Me.txt_Time_03009.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03009.Name = "txt_Time_03009"
        Me.txt_Time_03009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03009.TabIndex = 5
        Me.txt_Time_03009.Text = "0"
        Me.txt_Time_03009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02009
        '
        Me.txt_Time_02009.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02009.Name = "txt_Time_02009"
        Me.txt_Time_02009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02009.TabIndex = 4
        Me.txt_Time_02009.Text = "0"
        Me.txt_Time_02009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01009
        '
        Me.txt_Time_01009.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01009.Name = "txt_Time_01009"
        Me.txt_Time_01009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01009.TabIndex = 3
        Me.txt_Time_01009.Text = "0"
        Me.txt_Time_01009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00009
        '
        Me.txt_Time_00009.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00009.Name = "txt_Time_00009"
        Me.txt_Time_00009.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00009.TabIndex = 2
        Me.txt_Time_00009.Text = "0"
        Me.txt_Time_00009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth09
        '
        Me.cmd_PasteMonth09.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth09.Name = "cmd_PasteMonth09"
        Me.cmd_PasteMonth09.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth09.TabIndex = 1
        Me.cmd_PasteMonth09.Text = "Paste"
        Me.cmd_PasteMonth09.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth09
        '
        Me.cmd_CopyMonth09.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth09.Name = "cmd_CopyMonth09"
        Me.cmd_CopyMonth09.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth09.TabIndex = 0
        Me.cmd_CopyMonth09.Text = "Copy"
        Me.cmd_CopyMonth09.UseVisualStyleBackColor = True
        '
        'fra_Month10
        '
        Me.fra_Month10.Controls.Add(Me.txt_Total10)
        Me.fra_Month10.Controls.Add(Me.txt_Time_10010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_09010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_08010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_07010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_06010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_05010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_04010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_03010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_02010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_01010)
        Me.fra_Month10.Controls.Add(Me.txt_Time_00010)
        Me.fra_Month10.Controls.Add(Me.cmd_PasteMonth10)
        Me.fra_Month10.Controls.Add(Me.cmd_CopyMonth10)
        Me.fra_Month10.Location = New System.Drawing.Point(6, 486)
        Me.fra_Month10.Name = "fra_Month10"
        Me.fra_Month10.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month10.TabIndex = 11
        Me.fra_Month10.TabStop = False
        Me.fra_Month10.Text = "November"
        Me.fra_Month10.Visible = False
        '
        'txt_Total10
        '
        Me.txt_Total10.BackColor = System.Drawing.Color.Green
        Me.txt_Total10.ForeColor = System.Drawing.Color.White
        Me.txt_Total10.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total10.Name = "txt_Total10"
        Me.txt_Total10.ReadOnly = True
        Me.txt_Total10.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total10.TabIndex = 13
        Me.txt_Total10.Text = "100"
        Me.txt_Total10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10010
        '
        Me.txt_Time_10010.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10010.Name = "txt_Time_10010"
        Me.txt_Time_10010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10010.TabIndex = 12
        Me.txt_Time_10010.Text = "100"
        Me.txt_Time_10010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09010
        '
        Me.txt_Time_09010.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09010.Name = "txt_Time_09010"
        Me.txt_Time_09010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09010.TabIndex = 11
        Me.txt_Time_09010.Text = "0"
        Me.txt_Time_09010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08010
        '
        Me.txt_Time_08010.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08010.Name = "txt_Time_08010"
        Me.txt_Time_08010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08010.TabIndex = 10
        Me.txt_Time_08010.Text = "0"
        Me.txt_Time_08010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07010
        '
        Me.txt_Time_07010.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07010.Name = "txt_Time_07010"
        Me.txt_Time_07010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07010.TabIndex = 9
        Me.txt_Time_07010.Text = "0"
        Me.txt_Time_07010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06010
        '
        Me.txt_Time_06010.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06010.Name = "txt_Time_06010"
        Me.txt_Time_06010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06010.TabIndex = 8
        Me.txt_Time_06010.Text = "0"
        Me.txt_Time_06010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05010
        '
        Me.txt_Time_05010.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05010.Name = "txt_Time_05010"
        Me.txt_Time_05010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05010.TabIndex = 7
        Me.txt_Time_05010.Text = "0"
        Me.txt_Time_05010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04010
        '
        Me.txt_Time_04010.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04010.Name = "txt_Time_04010"
        Me.txt_Time_04010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04010.TabIndex = 6
        Me.txt_Time_04010.Text = "0"
        Me.txt_Time_04010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03010
        '
        Me.txt_Time_03010.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03010.Name = "txt_Time_03010"
        Me.txt_Time_03010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03010.TabIndex = 5
        Me.txt_Time_03010.Text = "0"
        Me.txt_Time_03010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02010
        '
        Me.txt_Time_02010.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02010.Name = "txt_Time_02010"
        Me.txt_Time_02010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02010.TabIndex = 4
        Me.txt_Time_02010.Text = "0"
        Me.txt_Time_02010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01010
        '
        Me.txt_Time_01010.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01010.Name = "txt_Time_01010"
        Me.txt_Time_01010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01010.TabIndex = 3
        Me.txt_Time_01010.Text = "0"
        Me.txt_Time_01010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00010
        '
        Me.txt_Time_00010.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00010.Name = "txt_Time_00010"
        Me.txt_Time_00010.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00010.TabIndex = 2
        Me.txt_Time_00010.Text = "0"
        Me.txt_Time_00010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth10
        '
        Me.cmd_PasteMonth10.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth10.Name = "cmd_PasteMonth10"
        Me.cmd_PasteMonth10.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth10.TabIndex = 1
        Me.cmd_PasteMonth10.Text = "Paste"
        Me.cmd_PasteMonth10.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth10
        '
        Me.cmd_CopyMonth10.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth10.Name = "cmd_CopyMonth10"
        Me.cmd_CopyMonth10.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth10.TabIndex = 0
        Me.cmd_CopyMonth10.Text = "Copy"
        Me.cmd_CopyMonth10.UseVisualStyleBackColor = True
        '
        'fra_Month8
        '
        Me.fra_Month8.Controls.Add(Me.txt_Total8)
        Me.fra_Month8.Controls.Add(Me.txt_Time_10008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_09008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_08008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_07008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_06008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_05008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_04008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_03008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_02008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_01008)
        Me.fra_Month8.Controls.Add(Me.txt_Time_00008)
        Me.fra_Month8.Controls.Add(Me.cmd_PasteMonth08)
        Me.fra_Month8.Controls.Add(Me.cmd_CopyMonth08)
        Me.fra_Month8.Location = New System.Drawing.Point(6, 398)
        Me.fra_Month8.Name = "fra_Month8"
        Me.fra_Month8.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month8.TabIndex = 9
        Me.fra_Month8.TabStop = False
        Me.fra_Month8.Text = "September"
        Me.fra_Month8.Visible = False
        '
        'txt_Total8
        '
        Me.txt_Total8.BackColor = System.Drawing.Color.Green
        Me.txt_Total8.ForeColor = System.Drawing.Color.White
        Me.txt_Total8.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total8.Name = "txt_Total8"
        Me.txt_Total8.ReadOnly = True
        Me.txt_Total8.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total8.TabIndex = 13
        Me.txt_Total8.Text = "100"
        Me.txt_Total8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10008
        '
        Me.txt_Time_10008.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10008.Name = "txt_Time_10008"
        Me.txt_Time_10008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10008.TabIndex = 12
        Me.txt_Time_10008.Text = "100"
        Me.txt_Time_10008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09008
        '
        Me.txt_Time_09008.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09008.Name = "txt_Time_09008"
        Me.txt_Time_09008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09008.TabIndex = 11
        Me.txt_Time_09008.Text = "0"
        Me.txt_Time_09008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08008
        '
        Me.txt_Time_08008.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08008.Name = "txt_Time_08008"
        Me.txt_Time_08008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08008.TabIndex = 10
        Me.txt_Time_08008.Text = "0"
        Me.txt_Time_08008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07008
        '
        Me.txt_Time_07008.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07008.Name = "txt_Time_07008"
        Me.txt_Time_07008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07008.TabIndex = 9
        Me.txt_Time_07008.Text = "0"
        Me.txt_Time_07008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06008
        '
        Me.txt_Time_06008.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06008.Name = "txt_Time_06008"
        Me.txt_Time_06008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06008.TabIndex = 8
        Me.txt_Time_06008.Text = "0"
        Me.txt_Time_06008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05008
        '
        Me.txt_Time_05008.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05008.Name = "txt_Time_05008"
        Me.txt_Time_05008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05008.TabIndex = 7
        Me.txt_Time_05008.Text = "0"
        Me.txt_Time_05008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04008
        '
        Me.txt_Time_04008.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04008.Name = "txt_Time_04008"
        Me.txt_Time_04008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04008.TabIndex = 6
        Me.txt_Time_04008.Text = "0"
        Me.txt_Time_04008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03008
        '
        Me.txt_Time_03008.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03008.Name = "txt_Time_03008"
        Me.txt_Time_03008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03008.TabIndex = 5
        Me.txt_Time_03008.Text = "0"
        Me.txt_Time_03008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02008
        '
        Me.txt_Time_02008.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02008.Name = "txt_Time_02008"
        Me.txt_Time_02008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02008.TabIndex = 4
        Me.txt_Time_02008.Text = "0"
        Me.txt_Time_02008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01008
        '
        Me.txt_Time_01008.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01008.Name = "txt_Time_01008"
        Me.txt_Time_01008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01008.TabIndex = 3
        Me.txt_Time_01008.Text = "0"
        Me.txt_Time_01008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00008
        '
        Me.txt_Time_00008.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00008.Name = "txt_Time_00008"
        Me.txt_Time_00008.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00008.TabIndex = 2
        Me.txt_Time_00008.Text = "0"
        Me.txt_Time_00008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth08
        '
        Me.cmd_PasteMonth08.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth08.Name = "cmd_PasteMonth08"
        Me.cmd_PasteMonth08.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth08.TabIndex = 1
        Me.cmd_PasteMonth08.Text = "Paste"
        Me.cmd_PasteMonth08.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth08
        '
        Me.cmd_CopyMonth08.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth08.Name = "cmd_CopyMonth08"
        Me.cmd_CopyMonth08.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth08.TabIndex = 0
        Me.cmd_CopyMonth08.Text = "Copy"
        Me.cmd_CopyMonth08.UseVisualStyleBackColor = True
        '
        'fra_Month7
        '
        Me.fra_Month7.Controls.Add(Me.txt_Total7)
        Me.fra_Month7.Controls.Add(Me.txt_Time_10007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_09007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_08007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_07007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_06007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_05007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_04007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_03007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_02007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_01007)
        Me.fra_Month7.Controls.Add(Me.txt_Time_00007)
        Me.fra_Month7.Controls.Add(Me.cmd_PasteMonth07)
        Me.fra_Month7.Controls.Add(Me.cmd_CopyMonth07)
        Me.fra_Month7.Location = New System.Drawing.Point(6, 354)
        Me.fra_Month7.Name = "fra_Month7"
        Me.fra_Month7.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month7.TabIndex = 8
        Me.fra_Month7.TabStop = False
        Me.fra_Month7.Text = "August"
        Me.fra_Month7.Visible = False
        '
        'txt_Total7
        '
        Me.txt_Total7.BackColor = System.Drawing.Color.Green
        Me.txt_Total7.ForeColor = System.Drawing.Color.White
        Me.txt_Total7.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total7.Name = "txt_Total7"
        Me.txt_Total7.ReadOnly = True
        Me.txt_Total7.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total7.TabIndex = 13
        Me.txt_Total7.Text = "100"
        Me.txt_Total7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10007
        '
        Me.txt_Time_10007.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10007.Name = "txt_Time_10007"
        Me.txt_Time_10007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10007.TabIndex = 12
        Me.txt_Time_10007.Text = "100"
        Me.txt_Time_10007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09007
        '
        Me.txt_Time_09007.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09007.Name = "txt_Time_09007"
        Me.txt_Time_09007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09007.TabIndex = 11
        Me.txt_Time_09007.Text = "0"
        Me.txt_Time_09007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08007
        '
        Me.txt_Time_08007.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08007.Name = "txt_Time_08007"
        Me.txt_Time_08007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08007.TabIndex = 10
        Me.txt_Time_08007.Text = "0"
        Me.txt_Time_08007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07007
        '
        Me.txt_Time_07007.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07007.Name = "txt_Time_07007"
        Me.txt_Time_07007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07007.TabIndex = 9
        Me.txt_Time_07007.Text = "0"
        Me.txt_Time_07007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06007
        '
        Me.txt_Time_06007.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06007.Name = "txt_Time_06007"
        Me.txt_Time_06007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06007.TabIndex = 8
        Me.txt_Time_06007.Text = "0"
        Me.txt_Time_06007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05007
        '
        Me.txt_Time_05007.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05007.Name = "txt_Time_05007"
        Me.txt_Time_05007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05007.TabIndex = 7
        Me.txt_Time_05007.Text = "0"
        Me.txt_Time_05007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04007
        '
        Me.txt_Time_04007.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04007.Name = "txt_Time_04007"
        Me.txt_Time_04007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04007.TabIndex = 6
        Me.txt_Time_04007.Text = "0"
        Me.txt_Time_04007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03007
        '
        Me.txt_Time_03007.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03007.Name = "txt_Time_03007"
        Me.txt_Time_03007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03007.TabIndex = 5
        Me.txt_Time_03007.Text = "0"
        Me.txt_Time_03007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02007
        '
        Me.txt_Time_02007.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02007.Name = "txt_Time_02007"
        Me.txt_Time_02007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02007.TabIndex = 4
        Me.txt_Time_02007.Text = "0"
        Me.txt_Time_02007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01007
        '
        Me.txt_Time_01007.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01007.Name = "txt_Time_01007"
        Me.txt_Time_01007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01007.TabIndex = 3
        Me.txt_Time_01007.Text = "0"
        Me.txt_Time_01007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00007
        '
        Me.txt_Time_00007.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00007.Name = "txt_Time_00007"
        Me.txt_Time_00007.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00007.TabIndex = 2
        Me.txt_Time_00007.Text = "0"
        Me.txt_Time_00007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth07
        '
        Me.cmd_PasteMonth07.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth07.Name = "cmd_PasteMonth07"
        Me.cmd_PasteMonth07.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth07.TabIndex = 1
        Me.cmd_PasteMonth07.Text = "Paste"
        Me.cmd_PasteMonth07.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth07
        '
        Me.cmd_CopyMonth07.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth07.Name = "cmd_CopyMonth07"
        Me.cmd_CopyMonth07.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth07.TabIndex = 0
        Me.cmd_CopyMonth07.Text = "Copy"
        Me.cmd_CopyMonth07.UseVisualStyleBackColor = True
        '
        'fra_Month6
        '
        Me.fra_Month6.Controls.Add(Me.txt_Total6)
        Me.fra_Month6.Controls.Add(Me.txt_Time_10006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_09006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_08006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_07006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_06006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_05006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_04006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_03006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_02006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_01006)
        Me.fra_Month6.Controls.Add(Me.txt_Time_00006)
        Me.fra_Month6.Controls.Add(Me.cmd_PasteMonth06)
        Me.fra_Month6.Controls.Add(Me.cmd_CopyMonth06)
        Me.fra_Month6.Location = New System.Drawing.Point(6, 310)
        Me.fra_Month6.Name = "fra_Month6"
        Me.fra_Month6.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month6.TabIndex = 7
        Me.fra_Month6.TabStop = False
        Me.fra_Month6.Text = "July"
        Me.fra_Month6.Visible = False
        '
        'txt_Total6
        '
        Me.txt_Total6.BackColor = System.Drawing.Color.Green
        Me.txt_Total6.ForeColor = System.Drawing.Color.White
        Me.txt_Total6.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total6.Name = "txt_Total6"
        Me.txt_Total6.ReadOnly = True
        Me.txt_Total6.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total6.TabIndex = 13
        Me.txt_Total6.Text = "100"
        Me.txt_Total6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10006
        '
        Me.txt_Time_10006.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10006.Name = "txt_Time_10006"
        Me.txt_Time_10006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10006.TabIndex = 12
        Me.txt_Time_10006.Text = "100"
        Me.txt_Time_10006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09006
        '
        Me.txt_Time_09006.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09006.Name = "txt_Time_09006"
        Me.txt_Time_09006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09006.TabIndex = 11
        Me.txt_Time_09006.Text = "0"
        Me.txt_Time_09006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08006
        '
        Me.txt_Time_08006.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08006.Name = "txt_Time_08006"
        Me.txt_Time_08006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08006.TabIndex = 10
        Me.txt_Time_08006.Text = "0"
        Me.txt_Time_08006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07006
        '
        Me.txt_Time_07006.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07006.Name = "txt_Time_07006"
        Me.txt_Time_07006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07006.TabIndex = 9
        Me.txt_Time_07006.Text = "0"
        Me.txt_Time_07006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06006
        '
        Me.txt_Time_06006.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06006.Name = "txt_Time_06006"
        Me.txt_Time_06006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06006.TabIndex = 8
        Me.txt_Time_06006.Text = "0"
        Me.txt_Time_06006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05006
        '
        Me.txt_Time_05006.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05006.Name = "txt_Time_05006"
        Me.txt_Time_05006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05006.TabIndex = 7
        Me.txt_Time_05006.Text = "0"
        Me.txt_Time_05006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04006
        '
        Me.txt_Time_04006.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04006.Name = "txt_Time_04006"
        Me.txt_Time_04006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04006.TabIndex = 6
        Me.txt_Time_04006.Text = "0"
        Me.txt_Time_04006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03006
        '
        Me.txt_Time_03006.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03006.Name = "txt_Time_03006"
        Me.txt_Time_03006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03006.TabIndex = 5
        Me.txt_Time_03006.Text = "0"
        Me.txt_Time_03006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02006
        '
        Me.txt_Time_02006.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02006.Name = "txt_Time_02006"
        Me.txt_Time_02006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02006.TabIndex = 4
        Me.txt_Time_02006.Text = "0"
        Me.txt_Time_02006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01006
        '
        Me.txt_Time_01006.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01006.Name = "txt_Time_01006"
        Me.txt_Time_01006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01006.TabIndex = 3
        Me.txt_Time_01006.Text = "0"
        Me.txt_Time_01006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00006
        '
        Me.txt_Time_00006.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00006.Name = "txt_Time_00006"
        Me.txt_Time_00006.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00006.TabIndex = 2
        Me.txt_Time_00006.Text = "0"
        Me.txt_Time_00006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth06
        '
        Me.cmd_PasteMonth06.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth06.Name = "cmd_PasteMonth06"
        Me.cmd_PasteMonth06.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth06.TabIndex = 1
        Me.cmd_PasteMonth06.Text = "Paste"
        Me.cmd_PasteMonth06.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth06
        '
        Me.cmd_CopyMonth06.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth06.Name = "cmd_CopyMonth06"
        Me.cmd_CopyMonth06.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth06.TabIndex = 0
        Me.cmd_CopyMonth06.Text = "Copy"
        Me.cmd_CopyMonth06.UseVisualStyleBackColor = True
        '
        'fra_Month5
        '
        Me.fra_Month5.Controls.Add(Me.txt_Total5)
        Me.fra_Month5.Controls.Add(Me.txt_Time_10005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_09005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_08005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_07005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_06005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_05005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_04005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_03005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_02005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_01005)
        Me.fra_Month5.Controls.Add(Me.txt_Time_00005)
        Me.fra_Month5.Controls.Add(Me.cmd_PasteMonth05)
        Me.fra_Month5.Controls.Add(Me.cmd_CopyMonth05)
        Me.fra_Month5.Location = New System.Drawing.Point(6, 266)
        Me.fra_Month5.Name = "fra_Month5"
        Me.fra_Month5.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month5.TabIndex = 6
        Me.fra_Month5.TabStop = False
        Me.fra_Month5.Text = "June"
        Me.fra_Month5.Visible = False
        '
        'txt_Total5
        '
        Me.txt_Total5.BackColor = System.Drawing.Color.Green
        Me.txt_Total5.ForeColor = System.Drawing.Color.White
        Me.txt_Total5.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total5.Name = "txt_Total5"
        Me.txt_Total5.ReadOnly = True
        Me.txt_Total5.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total5.TabIndex = 13
        Me.txt_Total5.Text = "100"
        Me.txt_Total5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10005
        '
        Me.txt_Time_10005.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10005.Name = "txt_Time_10005"
        Me.txt_Time_10005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10005.TabIndex = 12
        Me.txt_Time_10005.Text = "100"
        Me.txt_Time_10005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09005
        '
        Me.txt_Time_09005.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09005.Name = "txt_Time_09005"
        Me.txt_Time_09005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09005.TabIndex = 11
        Me.txt_Time_09005.Text = "0"
        Me.txt_Time_09005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08005
        '
        Me.txt_Time_08005.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08005.Name = "txt_Time_08005"
        Me.txt_Time_08005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08005.TabIndex = 10
        Me.txt_Time_08005.Text = "0"
        Me.txt_Time_08005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07005
        '
        Me.txt_Time_07005.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07005.Name = "txt_Time_07005"
        Me.txt_Time_07005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07005.TabIndex = 9
        Me.txt_Time_07005.Text = "0"
        Me.txt_Time_07005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06005
        '
        Me.txt_Time_06005.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06005.Name = "txt_Time_06005"
        Me.txt_Time_06005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06005.TabIndex = 8
        Me.txt_Time_06005.Text = "0"
        Me.txt_Time_06005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05005
        '
        Me.txt_Time_05005.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05005.Name = "txt_Time_05005"
        Me.txt_Time_05005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05005.TabIndex = 7
        Me.txt_Time_05005.Text = "0"
        Me.txt_Time_05005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04005
        '
        Me.txt_Time_04005.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04005.Name = "txt_Time_04005"
        Me.txt_Time_04005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04005.TabIndex = 6
        Me.txt_Time_04005.Text = "0"
        Me.txt_Time_04005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03005
        '
        Me.txt_Time_03005.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03005.Name = "txt_Time_03005"
        Me.txt_Time_03005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03005.TabIndex = 5
        Me.txt_Time_03005.Text = "0"
        Me.txt_Time_03005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02005
        '
        Me.txt_Time_02005.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02005.Name = "txt_Time_02005"
        Me.txt_Time_02005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02005.TabIndex = 4
        Me.txt_Time_02005.Text = "0"
        Me.txt_Time_02005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01005
        '
        Me.txt_Time_01005.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01005.Name = "txt_Time_01005"
        Me.txt_Time_01005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01005.TabIndex = 3
        Me.txt_Time_01005.Text = "0"
        Me.txt_Time_01005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00005
        '
        Me.txt_Time_00005.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00005.Name = "txt_Time_00005"
        Me.txt_Time_00005.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00005.TabIndex = 2
        Me.txt_Time_00005.Text = "0"
        Me.txt_Time_00005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth05
        '
        Me.cmd_PasteMonth05.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth05.Name = "cmd_PasteMonth05"
        Me.cmd_PasteMonth05.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth05.TabIndex = 1
        Me.cmd_PasteMonth05.Text = "Paste"
        Me.cmd_PasteMonth05.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth05
        '
        Me.cmd_CopyMonth05.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth05.Name = "cmd_CopyMonth05"
        Me.cmd_CopyMonth05.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth05.TabIndex = 0
        Me.cmd_CopyMonth05.Text = "Copy"
        Me.cmd_CopyMonth05.UseVisualStyleBackColor = True
        '
        'fra_Month4
        '
        Me.fra_Month4.Controls.Add(Me.txt_Total4)
        Me.fra_Month4.Controls.Add(Me.txt_Time_10004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_09004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_08004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_07004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_06004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_05004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_04004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_03004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_02004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_01004)
        Me.fra_Month4.Controls.Add(Me.txt_Time_00004)
        Me.fra_Month4.Controls.Add(Me.cmd_PasteMonth04)
        Me.fra_Month4.Controls.Add(Me.cmd_CopyMonth04)
        Me.fra_Month4.Location = New System.Drawing.Point(6, 222)
        Me.fra_Month4.Name = "fra_Month4"
        Me.fra_Month4.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month4.TabIndex = 5
        Me.fra_Month4.TabStop = False
        Me.fra_Month4.Text = "May"
        Me.fra_Month4.Visible = False
        '
        'txt_Total4
        '
        Me.txt_Total4.BackColor = System.Drawing.Color.Green
        Me.txt_Total4.ForeColor = System.Drawing.Color.White
        Me.txt_Total4.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total4.Name = "txt_Total4"
        Me.txt_Total4.ReadOnly = True
        Me.txt_Total4.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total4.TabIndex = 13
        Me.txt_Total4.Text = "100"
        Me.txt_Total4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10004
        '
        Me.txt_Time_10004.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10004.Name = "txt_Time_10004"
        Me.txt_Time_10004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10004.TabIndex = 12
        Me.txt_Time_10004.Text = "100"
        Me.txt_Time_10004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09004
        '
        Me.txt_Time_09004.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09004.Name = "txt_Time_09004"
        Me.txt_Time_09004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09004.TabIndex = 11
        Me.txt_Time_09004.Text = "0"
        Me.txt_Time_09004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08004
        '
        Me.txt_Time_08004.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08004.Name = "txt_Time_08004"
        Me.txt_Time_08004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08004.TabIndex = 10
        Me.txt_Time_08004.Text = "0"
        Me.txt_Time_08004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07004
        '
        Me.txt_Time_07004.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07004.Name = "txt_Time_07004"
        Me.txt_Time_07004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07004.TabIndex = 9
        Me.txt_Time_07004.Text = "0"
        Me.txt_Time_07004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06004
        '
        Me.txt_Time_06004.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06004.Name = "txt_Time_06004"
        Me.txt_Time_06004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06004.TabIndex = 8
        Me.txt_Time_06004.Text = "0"
        Me.txt_Time_06004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05004
        '
        Me.txt_Time_05004.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05004.Name = "txt_Time_05004"
        Me.txt_Time_05004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05004.TabIndex = 7
        Me.txt_Time_05004.Text = "0"
        Me.txt_Time_05004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04004
        '
        Me.txt_Time_04004.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04004.Name = "txt_Time_04004"
        Me.txt_Time_04004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04004.TabIndex = 6
        Me.txt_Time_04004.Text = "0"
        Me.txt_Time_04004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03004
        '
        Me.txt_Time_03004.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03004.Name = "txt_Time_03004"
        Me.txt_Time_03004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03004.TabIndex = 5
        Me.txt_Time_03004.Text = "0"
        Me.txt_Time_03004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02004
        '
        Me.txt_Time_02004.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02004.Name = "txt_Time_02004"
        Me.txt_Time_02004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02004.TabIndex = 4
        Me.txt_Time_02004.Text = "0"
        Me.txt_Time_02004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01004
        '
        Me.txt_Time_01004.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01004.Name = "txt_Time_01004"
        Me.txt_Time_01004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01004.TabIndex = 3
        Me.txt_Time_01004.Text = "0"
        Me.txt_Time_01004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00004
        '
        Me.txt_Time_00004.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00004.Name = "txt_Time_00004"
        Me.txt_Time_00004.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00004.TabIndex = 2
        Me.txt_Time_00004.Text = "0"
        Me.txt_Time_00004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth04
        '
        Me.cmd_PasteMonth04.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth04.Name = "cmd_PasteMonth04"
        Me.cmd_PasteMonth04.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth04.TabIndex = 1
        Me.cmd_PasteMonth04.Text = "Paste"
        Me.cmd_PasteMonth04.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth04
        '
        Me.cmd_CopyMonth04.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth04.Name = "cmd_CopyMonth04"
        Me.cmd_CopyMonth04.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth04.TabIndex = 0
        Me.cmd_CopyMonth04.Text = "Copy"
        Me.cmd_CopyMonth04.UseVisualStyleBackColor = True
        '
        'fra_Month3
        '
        Me.fra_Month3.Controls.Add(Me.txt_Total3)
        Me.fra_Month3.Controls.Add(Me.txt_Time_10003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_09003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_08003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_07003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_06003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_05003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_04003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_03003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_02003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_01003)
        Me.fra_Month3.Controls.Add(Me.txt_Time_00003)
        Me.fra_Month3.Controls.Add(Me.cmd_PasteMonth03)
        Me.fra_Month3.Controls.Add(Me.cmd_CopyMonth03)
        Me.fra_Month3.Location = New System.Drawing.Point(6, 178)
        Me.fra_Month3.Name = "fra_Month3"
        Me.fra_Month3.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month3.TabIndex = 4
        Me.fra_Month3.TabStop = False
        Me.fra_Month3.Text = "April"
        Me.fra_Month3.Visible = False
        '
        'txt_Total3
        '
        Me.txt_Total3.BackColor = System.Drawing.Color.Green
        Me.txt_Total3.ForeColor = System.Drawing.Color.White
        Me.txt_Total3.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total3.Name = "txt_Total3"
        Me.txt_Total3.ReadOnly = True
        Me.txt_Total3.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total3.TabIndex = 13
        Me.txt_Total3.Text = "100"
        Me.txt_Total3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10003
        '
        Me.txt_Time_10003.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10003.Name = "txt_Time_10003"
        Me.txt_Time_10003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10003.TabIndex = 12
        Me.txt_Time_10003.Text = "100"
        Me.txt_Time_10003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09003
        '
        Me.txt_Time_09003.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09003.Name = "txt_Time_09003"
        Me.txt_Time_09003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09003.TabIndex = 11
        Me.txt_Time_09003.Text = "0"
        Me.txt_Time_09003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08003
        '
        Me.txt_Time_08003.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08003.Name = "txt_Time_08003"
        Me.txt_Time_08003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08003.TabIndex = 10
        Me.txt_Time_08003.Text = "0"
        Me.txt_Time_08003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07003
        '
        Me.txt_Time_07003.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07003.Name = "txt_Time_07003"
        Me.txt_Time_07003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07003.TabIndex = 9
        Me.txt_Time_07003.Text = "0"
        Me.txt_Time_07003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06003
        '
        Me.txt_Time_06003.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06003.Name = "txt_Time_06003"
        Me.txt_Time_06003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06003.TabIndex = 8
        Me.txt_Time_06003.Text = "0"
        Me.txt_Time_06003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05003
        '
        Me.txt_Time_05003.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05003.Name = "txt_Time_05003"
        Me.txt_Time_05003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05003.TabIndex = 7
        Me.txt_Time_05003.Text = "0"
        Me.txt_Time_05003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04003
        '
        Me.txt_Time_04003.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04003.Name = "txt_Time_04003"
        Me.txt_Time_04003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04003.TabIndex = 6
        Me.txt_Time_04003.Text = "0"
        Me.txt_Time_04003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03003
        '
        Me.txt_Time_03003.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03003.Name = "txt_Time_03003"
        Me.txt_Time_03003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03003.TabIndex = 5
        Me.txt_Time_03003.Text = "0"
        Me.txt_Time_03003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02003
        '
        Me.txt_Time_02003.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02003.Name = "txt_Time_02003"
        Me.txt_Time_02003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02003.TabIndex = 4
        Me.txt_Time_02003.Text = "0"
        Me.txt_Time_02003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01003
        '
        Me.txt_Time_01003.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01003.Name = "txt_Time_01003"
        Me.txt_Time_01003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01003.TabIndex = 3
        Me.txt_Time_01003.Text = "0"
        Me.txt_Time_01003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00003
        '
        Me.txt_Time_00003.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00003.Name = "txt_Time_00003"
        Me.txt_Time_00003.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00003.TabIndex = 2
        Me.txt_Time_00003.Text = "0"
        Me.txt_Time_00003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth03
        '
        Me.cmd_PasteMonth03.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth03.Name = "cmd_PasteMonth03"
        Me.cmd_PasteMonth03.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth03.TabIndex = 1
        Me.cmd_PasteMonth03.Text = "Paste"
        Me.cmd_PasteMonth03.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth03
        '
        Me.cmd_CopyMonth03.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth03.Name = "cmd_CopyMonth03"
        Me.cmd_CopyMonth03.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth03.TabIndex = 0
        Me.cmd_CopyMonth03.Text = "Copy"
        Me.cmd_CopyMonth03.UseVisualStyleBackColor = True
        '
        'fra_Month2
        '
        Me.fra_Month2.Controls.Add(Me.txt_Total2)
        Me.fra_Month2.Controls.Add(Me.txt_Time_10002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_09002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_08002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_07002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_06002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_05002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_04002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_03002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_02002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_01002)
        Me.fra_Month2.Controls.Add(Me.txt_Time_00002)
        Me.fra_Month2.Controls.Add(Me.cmd_PasteMonth02)
        Me.fra_Month2.Controls.Add(Me.cmd_CopyMonth02)
        Me.fra_Month2.Location = New System.Drawing.Point(6, 134)
        Me.fra_Month2.Name = "fra_Month2"
        Me.fra_Month2.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month2.TabIndex = 3
        Me.fra_Month2.TabStop = False
        Me.fra_Month2.Text = "March"
        Me.fra_Month2.Visible = False
        '
        'txt_Total2
        '
        Me.txt_Total2.BackColor = System.Drawing.Color.Green
        Me.txt_Total2.ForeColor = System.Drawing.Color.White
        Me.txt_Total2.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total2.Name = "txt_Total2"
        Me.txt_Total2.ReadOnly = True
        Me.txt_Total2.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total2.TabIndex = 13
        Me.txt_Total2.Text = "100"
        Me.txt_Total2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10002
        '
        Me.txt_Time_10002.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10002.Name = "txt_Time_10002"
        Me.txt_Time_10002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10002.TabIndex = 12
        Me.txt_Time_10002.Text = "100"
        Me.txt_Time_10002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09002
        '
        Me.txt_Time_09002.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09002.Name = "txt_Time_09002"
        Me.txt_Time_09002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09002.TabIndex = 11
        Me.txt_Time_09002.Text = "0"
        Me.txt_Time_09002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08002
        '
        Me.txt_Time_08002.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08002.Name = "txt_Time_08002"
        Me.txt_Time_08002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08002.TabIndex = 10
        Me.txt_Time_08002.Text = "0"
        Me.txt_Time_08002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07002
        '
        Me.txt_Time_07002.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07002.Name = "txt_Time_07002"
        Me.txt_Time_07002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07002.TabIndex = 9
        Me.txt_Time_07002.Text = "0"
        Me.txt_Time_07002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06002
        '
        Me.txt_Time_06002.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06002.Name = "txt_Time_06002"
        Me.txt_Time_06002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06002.TabIndex = 8
        Me.txt_Time_06002.Text = "0"
        Me.txt_Time_06002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05002
        '
        Me.txt_Time_05002.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05002.Name = "txt_Time_05002"
        Me.txt_Time_05002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05002.TabIndex = 7
        Me.txt_Time_05002.Text = "0"
        Me.txt_Time_05002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04002
        '
        Me.txt_Time_04002.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04002.Name = "txt_Time_04002"
        Me.txt_Time_04002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04002.TabIndex = 6
        Me.txt_Time_04002.Text = "0"
        Me.txt_Time_04002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03002
        '
        Me.txt_Time_03002.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03002.Name = "txt_Time_03002"
        Me.txt_Time_03002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03002.TabIndex = 5
        Me.txt_Time_03002.Text = "0"
        Me.txt_Time_03002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02002
        '
        Me.txt_Time_02002.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02002.Name = "txt_Time_02002"
        Me.txt_Time_02002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02002.TabIndex = 4
        Me.txt_Time_02002.Text = "0"
        Me.txt_Time_02002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01002
        '
        Me.txt_Time_01002.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01002.Name = "txt_Time_01002"
        Me.txt_Time_01002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01002.TabIndex = 3
        Me.txt_Time_01002.Text = "0"
        Me.txt_Time_01002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00002
        '
        Me.txt_Time_00002.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00002.Name = "txt_Time_00002"
        Me.txt_Time_00002.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00002.TabIndex = 2
        Me.txt_Time_00002.Text = "0"
        Me.txt_Time_00002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth02
        '
        Me.cmd_PasteMonth02.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth02.Name = "cmd_PasteMonth02"
        Me.cmd_PasteMonth02.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth02.TabIndex = 1
        Me.cmd_PasteMonth02.Text = "Paste"
        Me.cmd_PasteMonth02.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth02
        '
        Me.cmd_CopyMonth02.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth02.Name = "cmd_CopyMonth02"
        Me.cmd_CopyMonth02.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth02.TabIndex = 0
        Me.cmd_CopyMonth02.Text = "Copy"
        Me.cmd_CopyMonth02.UseVisualStyleBackColor = True
        '
        'fra_Month1
        '
        Me.fra_Month1.Controls.Add(Me.txt_Total1)
        Me.fra_Month1.Controls.Add(Me.txt_Time_10001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_09001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_08001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_07001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_06001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_05001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_04001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_03001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_02001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_01001)
        Me.fra_Month1.Controls.Add(Me.txt_Time_00001)
        Me.fra_Month1.Controls.Add(Me.cmd_PasteMonth01)
        Me.fra_Month1.Controls.Add(Me.cmd_CopyMonth01)
        Me.fra_Month1.Location = New System.Drawing.Point(6, 90)
        Me.fra_Month1.Name = "fra_Month1"
        Me.fra_Month1.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month1.TabIndex = 2
        Me.fra_Month1.TabStop = False
        Me.fra_Month1.Text = "February"
        Me.fra_Month1.Visible = False
        '
        'txt_Total1
        '
        Me.txt_Total1.BackColor = System.Drawing.Color.Green
        Me.txt_Total1.ForeColor = System.Drawing.Color.White
        Me.txt_Total1.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total1.Name = "txt_Total1"
        Me.txt_Total1.ReadOnly = True
        Me.txt_Total1.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total1.TabIndex = 13
        Me.txt_Total1.Text = "100"
        Me.txt_Total1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10001
        '
        Me.txt_Time_10001.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10001.Name = "txt_Time_10001"
        Me.txt_Time_10001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10001.TabIndex = 12
        Me.txt_Time_10001.Text = "100"
        Me.txt_Time_10001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09001
        '
        Me.txt_Time_09001.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09001.Name = "txt_Time_09001"
        Me.txt_Time_09001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09001.TabIndex = 11
        Me.txt_Time_09001.Text = "0"
        Me.txt_Time_09001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08001
        '
        Me.txt_Time_08001.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08001.Name = "txt_Time_08001"
        Me.txt_Time_08001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08001.TabIndex = 10
        Me.txt_Time_08001.Text = "0"
        Me.txt_Time_08001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07001
        '
        Me.txt_Time_07001.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07001.Name = "txt_Time_07001"
        Me.txt_Time_07001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07001.TabIndex = 9
        Me.txt_Time_07001.Text = "0"
        Me.txt_Time_07001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06001
        '
        Me.txt_Time_06001.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06001.Name = "txt_Time_06001"
        Me.txt_Time_06001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06001.TabIndex = 8
        Me.txt_Time_06001.Text = "0"
        Me.txt_Time_06001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05001
        '
        Me.txt_Time_05001.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05001.Name = "txt_Time_05001"
        Me.txt_Time_05001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05001.TabIndex = 7
        Me.txt_Time_05001.Text = "0"
        Me.txt_Time_05001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04001
        '
        Me.txt_Time_04001.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04001.Name = "txt_Time_04001"
        Me.txt_Time_04001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04001.TabIndex = 6
        Me.txt_Time_04001.Text = "0"
        Me.txt_Time_04001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03001
        '
        Me.txt_Time_03001.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03001.Name = "txt_Time_03001"
        Me.txt_Time_03001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03001.TabIndex = 5
        Me.txt_Time_03001.Text = "0"
        Me.txt_Time_03001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02001
        '
        Me.txt_Time_02001.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02001.Name = "txt_Time_02001"
        Me.txt_Time_02001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02001.TabIndex = 4
        Me.txt_Time_02001.Text = "0"
        Me.txt_Time_02001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01001
        '
        Me.txt_Time_01001.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01001.Name = "txt_Time_01001"
        Me.txt_Time_01001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01001.TabIndex = 3
        Me.txt_Time_01001.Text = "0"
        Me.txt_Time_01001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00001
        '
        Me.txt_Time_00001.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00001.Name = "txt_Time_00001"
        Me.txt_Time_00001.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00001.TabIndex = 2
        Me.txt_Time_00001.Text = "0"
        Me.txt_Time_00001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth01
        '
        Me.cmd_PasteMonth01.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth01.Name = "cmd_PasteMonth01"
        Me.cmd_PasteMonth01.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth01.TabIndex = 1
        Me.cmd_PasteMonth01.Text = "Paste"
        Me.cmd_PasteMonth01.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth01
        '
        Me.cmd_CopyMonth01.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth01.Name = "cmd_CopyMonth01"
        Me.cmd_CopyMonth01.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth01.TabIndex = 0
        Me.cmd_CopyMonth01.Text = "Copy"
        Me.cmd_CopyMonth01.UseVisualStyleBackColor = True
        '
        'fra_Month0
        '
        Me.fra_Month0.Controls.Add(Me.txt_Total0)
        Me.fra_Month0.Controls.Add(Me.txt_Time_10000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_09000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_08000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_07000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_06000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_05000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_04000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_03000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_02000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_01000)
        Me.fra_Month0.Controls.Add(Me.txt_Time_00000)
        Me.fra_Month0.Controls.Add(Me.cmd_PasteMonth00)
        Me.fra_Month0.Controls.Add(Me.cmd_CopyMonth00)
        Me.fra_Month0.Location = New System.Drawing.Point(6, 48)
        Me.fra_Month0.Name = "fra_Month0"
        Me.fra_Month0.Size = New System.Drawing.Size(756, 42)
        Me.fra_Month0.TabIndex = 1
        Me.fra_Month0.TabStop = False
        Me.fra_Month0.Text = "January"
        '
        'txt_Total0
        '
        Me.txt_Total0.BackColor = System.Drawing.Color.Green
        Me.txt_Total0.ForeColor = System.Drawing.Color.White
        Me.txt_Total0.Location = New System.Drawing.Point(705, 16)
        Me.txt_Total0.Name = "txt_Total0"
        Me.txt_Total0.ReadOnly = True
        Me.txt_Total0.Size = New System.Drawing.Size(45, 20)
        Me.txt_Total0.TabIndex = 13
        Me.txt_Total0.Text = "100"
        Me.txt_Total0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_10000
        '
        Me.txt_Time_10000.Location = New System.Drawing.Point(654, 16)
        Me.txt_Time_10000.Name = "txt_Time_10000"
        Me.txt_Time_10000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_10000.TabIndex = 12
        Me.txt_Time_10000.Text = "100"
        Me.txt_Time_10000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_09000
        '
        Me.txt_Time_09000.Location = New System.Drawing.Point(603, 16)
        Me.txt_Time_09000.Name = "txt_Time_09000"
        Me.txt_Time_09000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_09000.TabIndex = 11
        Me.txt_Time_09000.Text = "0"
        Me.txt_Time_09000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_08000
        '
        Me.txt_Time_08000.Location = New System.Drawing.Point(552, 16)
        Me.txt_Time_08000.Name = "txt_Time_08000"
        Me.txt_Time_08000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_08000.TabIndex = 10
        Me.txt_Time_08000.Text = "0"
        Me.txt_Time_08000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_07000
        '
        Me.txt_Time_07000.Location = New System.Drawing.Point(501, 16)
        Me.txt_Time_07000.Name = "txt_Time_07000"
        Me.txt_Time_07000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_07000.TabIndex = 9
        Me.txt_Time_07000.Text = "0"
        Me.txt_Time_07000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_06000
        '
        Me.txt_Time_06000.Location = New System.Drawing.Point(450, 16)
        Me.txt_Time_06000.Name = "txt_Time_06000"
        Me.txt_Time_06000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_06000.TabIndex = 8
        Me.txt_Time_06000.Text = "0"
        Me.txt_Time_06000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_05000
        '
        Me.txt_Time_05000.Location = New System.Drawing.Point(399, 16)
        Me.txt_Time_05000.Name = "txt_Time_05000"
        Me.txt_Time_05000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_05000.TabIndex = 7
        Me.txt_Time_05000.Text = "0"
        Me.txt_Time_05000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_04000
        '
        Me.txt_Time_04000.Location = New System.Drawing.Point(348, 16)
        Me.txt_Time_04000.Name = "txt_Time_04000"
        Me.txt_Time_04000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_04000.TabIndex = 6
        Me.txt_Time_04000.Text = "0"
        Me.txt_Time_04000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_03000
        '
        Me.txt_Time_03000.Location = New System.Drawing.Point(297, 16)
        Me.txt_Time_03000.Name = "txt_Time_03000"
        Me.txt_Time_03000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_03000.TabIndex = 5
        Me.txt_Time_03000.Text = "0"
        Me.txt_Time_03000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_02000
        '
        Me.txt_Time_02000.Location = New System.Drawing.Point(246, 16)
        Me.txt_Time_02000.Name = "txt_Time_02000"
        Me.txt_Time_02000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_02000.TabIndex = 4
        Me.txt_Time_02000.Text = "0"
        Me.txt_Time_02000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_01000
        '
        Me.txt_Time_01000.Location = New System.Drawing.Point(195, 16)
        Me.txt_Time_01000.Name = "txt_Time_01000"
        Me.txt_Time_01000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_01000.TabIndex = 3
        Me.txt_Time_01000.Text = "0"
        Me.txt_Time_01000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Time_00000
        '
        Me.txt_Time_00000.Location = New System.Drawing.Point(144, 16)
        Me.txt_Time_00000.Name = "txt_Time_00000"
        Me.txt_Time_00000.Size = New System.Drawing.Size(45, 20)
        Me.txt_Time_00000.TabIndex = 2
        Me.txt_Time_00000.Text = "0"
        Me.txt_Time_00000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmd_PasteMonth00
        '
        Me.cmd_PasteMonth00.Location = New System.Drawing.Point(62, 16)
        Me.cmd_PasteMonth00.Name = "cmd_PasteMonth00"
        Me.cmd_PasteMonth00.Size = New System.Drawing.Size(45, 22)
        Me.cmd_PasteMonth00.TabIndex = 1
        Me.cmd_PasteMonth00.Text = "Paste"
        Me.cmd_PasteMonth00.UseVisualStyleBackColor = True
        '
        'cmd_CopyMonth00
        '
        Me.cmd_CopyMonth00.Location = New System.Drawing.Point(11, 16)
        Me.cmd_CopyMonth00.Name = "cmd_CopyMonth00"
        Me.cmd_CopyMonth00.Size = New System.Drawing.Size(45, 22)
        Me.cmd_CopyMonth00.TabIndex = 0
        Me.cmd_CopyMonth00.Text = "Copy"
        Me.cmd_CopyMonth00.UseVisualStyleBackColor = True
        '
        'lbl_total
        '
        Me.lbl_total.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_total.Location = New System.Drawing.Point(711, 15)
        Me.lbl_total.Name = "lbl_total"
        Me.lbl_total.Size = New System.Drawing.Size(45, 30)
        Me.lbl_total.TabIndex = 13
        Me.lbl_total.Text = "Total % Load"
        '
        'lbl_100
        '
        Me.lbl_100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_100.Location = New System.Drawing.Point(660, 15)
        Me.lbl_100.Name = "lbl_100"
        Me.lbl_100.Size = New System.Drawing.Size(45, 30)
        Me.lbl_100.TabIndex = 12
        Me.lbl_100.Text = "100% Load"
        '
        'lbl_90
        '
        Me.lbl_90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_90.Location = New System.Drawing.Point(609, 15)
        Me.lbl_90.Name = "lbl_90"
        Me.lbl_90.Size = New System.Drawing.Size(45, 30)
        Me.lbl_90.TabIndex = 11
        Me.lbl_90.Text = "90% Load"
        '
        'lbl_80
        '
        Me.lbl_80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_80.Location = New System.Drawing.Point(558, 15)
        Me.lbl_80.Name = "lbl_80"
        Me.lbl_80.Size = New System.Drawing.Size(45, 30)
        Me.lbl_80.TabIndex = 10
        Me.lbl_80.Text = "80% Load"
        '
        'lbl_70
        '
        Me.lbl_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_70.Location = New System.Drawing.Point(507, 15)
        Me.lbl_70.Name = "lbl_70"
        Me.lbl_70.Size = New System.Drawing.Size(45, 30)
        Me.lbl_70.TabIndex = 9
        Me.lbl_70.Text = "70% Load"
        '
        'lbl_60
        '
        Me.lbl_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_60.Location = New System.Drawing.Point(456, 15)
        Me.lbl_60.Name = "lbl_60"
        Me.lbl_60.Size = New System.Drawing.Size(45, 30)
        Me.lbl_60.TabIndex = 8
        Me.lbl_60.Text = "60% Load"
        '
        'lbl_50
        '
        Me.lbl_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_50.Location = New System.Drawing.Point(405, 15)
        Me.lbl_50.Name = "lbl_50"
        Me.lbl_50.Size = New System.Drawing.Size(45, 30)
        Me.lbl_50.TabIndex = 7
        Me.lbl_50.Text = "50% Load"
        '
        'lbl_40
        '
        Me.lbl_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_40.Location = New System.Drawing.Point(354, 15)
        Me.lbl_40.Name = "lbl_40"
        Me.lbl_40.Size = New System.Drawing.Size(45, 30)
        Me.lbl_40.TabIndex = 6
        Me.lbl_40.Text = "40% Load"
        '
        'lbl_30
        '
        Me.lbl_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_30.Location = New System.Drawing.Point(303, 15)
        Me.lbl_30.Name = "lbl_30"
        Me.lbl_30.Size = New System.Drawing.Size(45, 30)
        Me.lbl_30.TabIndex = 5
        Me.lbl_30.Text = "30% Load"
        '
        'lbl_20
        '
        Me.lbl_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_20.Location = New System.Drawing.Point(252, 15)
        Me.lbl_20.Name = "lbl_20"
        Me.lbl_20.Size = New System.Drawing.Size(45, 30)
        Me.lbl_20.TabIndex = 4
        Me.lbl_20.Text = "20% Load"
        '
        'lbl_10
        '
        Me.lbl_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_10.Location = New System.Drawing.Point(201, 15)
        Me.lbl_10.Name = "lbl_10"
        Me.lbl_10.Size = New System.Drawing.Size(45, 30)
        Me.lbl_10.TabIndex = 3
        Me.lbl_10.Text = "10% Load"
        '
        'lbl_0
        '
        Me.lbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_0.Location = New System.Drawing.Point(150, 15)
        Me.lbl_0.Name = "lbl_0"
        Me.lbl_0.Size = New System.Drawing.Size(45, 30)
        Me.lbl_0.TabIndex = 2
        Me.lbl_0.Text = "0% Load"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(6, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 28)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Time at:"
        '
        'fra_CurrentChiller
        '
        Me.fra_CurrentChiller.Controls.Add(Me.txt_Age)
        Me.fra_CurrentChiller.Controls.Add(Me.txt_Capacity)
        Me.fra_CurrentChiller.Controls.Add(Me.txt_Compressor)
        Me.fra_CurrentChiller.Controls.Add(Me.txt_ChillerNum)
        Me.fra_CurrentChiller.Location = New System.Drawing.Point(372, 27)
        Me.fra_CurrentChiller.Name = "fra_CurrentChiller"
        Me.fra_CurrentChiller.Size = New System.Drawing.Size(403, 42)
        Me.fra_CurrentChiller.TabIndex = 0
        Me.fra_CurrentChiller.TabStop = False
        Me.fra_CurrentChiller.Text = "Current Chiller"
        '
        'txt_Age
        '
        Me.txt_Age.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Age.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Age.Location = New System.Drawing.Point(321, 16)
        Me.txt_Age.Name = "txt_Age"
        Me.txt_Age.ReadOnly = True
        Me.txt_Age.Size = New System.Drawing.Size(45, 20)
        Me.txt_Age.TabIndex = 3
        Me.txt_Age.TabStop = False
        Me.txt_Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Capacity
        '
        Me.txt_Capacity.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Capacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Capacity.Location = New System.Drawing.Point(238, 16)
        Me.txt_Capacity.Name = "txt_Capacity"
        Me.txt_Capacity.ReadOnly = True
        Me.txt_Capacity.Size = New System.Drawing.Size(74, 20)
        Me.txt_Capacity.TabIndex = 2
        Me.txt_Capacity.TabStop = False
        Me.txt_Capacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Compressor
        '
        Me.txt_Compressor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Compressor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Compressor.Location = New System.Drawing.Point(143, 16)
        Me.txt_Compressor.Name = "txt_Compressor"
        Me.txt_Compressor.ReadOnly = True
        Me.txt_Compressor.Size = New System.Drawing.Size(86, 20)
        Me.txt_Compressor.TabIndex = 1
        Me.txt_Compressor.TabStop = False
        Me.txt_Compressor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_ChillerNum
        '
        Me.txt_ChillerNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_ChillerNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ChillerNum.Location = New System.Drawing.Point(84, 16)
        Me.txt_ChillerNum.Name = "txt_ChillerNum"
        Me.txt_ChillerNum.ReadOnly = True
        Me.txt_ChillerNum.Size = New System.Drawing.Size(45, 20)
        Me.txt_ChillerNum.TabIndex = 0
        Me.txt_ChillerNum.TabStop = False
        Me.txt_ChillerNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Age
        '
        Me.lbl_Age.AutoSize = True
        Me.lbl_Age.Location = New System.Drawing.Point(690, 11)
        Me.lbl_Age.Name = "lbl_Age"
        Me.lbl_Age.Size = New System.Drawing.Size(48, 13)
        Me.lbl_Age.TabIndex = 16
        Me.lbl_Age.Text = "Age [yrs]"
        '
        'lbl_Capacity
        '
        Me.lbl_Capacity.AutoSize = True
        Me.lbl_Capacity.Location = New System.Drawing.Point(607, 11)
        Me.lbl_Capacity.Name = "lbl_Capacity"
        Me.lbl_Capacity.Size = New System.Drawing.Size(77, 13)
        Me.lbl_Capacity.TabIndex = 15
        Me.lbl_Capacity.Text = "Capacity [tons]"
        '
        'lbl_Compressor
        '
        Me.lbl_Compressor.AutoSize = True
        Me.lbl_Compressor.Location = New System.Drawing.Point(512, 11)
        Me.lbl_Compressor.Name = "lbl_Compressor"
        Me.lbl_Compressor.Size = New System.Drawing.Size(89, 13)
        Me.lbl_Compressor.TabIndex = 14
        Me.lbl_Compressor.Text = "Compressor Type"
        '
        'lbl_ChillerNum
        '
        Me.lbl_ChillerNum.AutoSize = True
        Me.lbl_ChillerNum.Location = New System.Drawing.Point(453, 11)
        Me.lbl_ChillerNum.Name = "lbl_ChillerNum"
        Me.lbl_ChillerNum.Size = New System.Drawing.Size(45, 13)
        Me.lbl_ChillerNum.TabIndex = 13
        Me.lbl_ChillerNum.Text = "Chiller #"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Provide the loading schedule for the chiller(s). "
        '
        'frm_LoadScheduleNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 728)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmd_Restart)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Output)
        Me.Controls.Add(Me.cmd_NextChiller)
        Me.Controls.Add(Me.fra_Loading)
        Me.Controls.Add(Me.fra_CurrentChiller)
        Me.Controls.Add(Me.lbl_Age)
        Me.Controls.Add(Me.lbl_Capacity)
        Me.Controls.Add(Me.lbl_Compressor)
        Me.Controls.Add(Me.lbl_ChillerNum)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "frm_LoadScheduleNew"
        Me.Text = "New Loading Schedule Screen"
        Me.fra_Loading.ResumeLayout(False)
        Me.fra_Month11.ResumeLayout(False)
        Me.fra_Month11.PerformLayout()
        Me.fra_Month9.ResumeLayout(False)
        Me.fra_Month9.PerformLayout()
        Me.fra_Month10.ResumeLayout(False)
        Me.fra_Month10.PerformLayout()
        Me.fra_Month8.ResumeLayout(False)
        Me.fra_Month8.PerformLayout()
        Me.fra_Month7.ResumeLayout(False)
        Me.fra_Month7.PerformLayout()
        Me.fra_Month6.ResumeLayout(False)
        Me.fra_Month6.PerformLayout()
        Me.fra_Month5.ResumeLayout(False)
        Me.fra_Month5.PerformLayout()
        Me.fra_Month4.ResumeLayout(False)
        Me.fra_Month4.PerformLayout()
        Me.fra_Month3.ResumeLayout(False)
        Me.fra_Month3.PerformLayout()
        Me.fra_Month2.ResumeLayout(False)
        Me.fra_Month2.PerformLayout()
        Me.fra_Month1.ResumeLayout(False)
        Me.fra_Month1.PerformLayout()
        Me.fra_Month0.ResumeLayout(False)
        Me.fra_Month0.PerformLayout()
        Me.fra_CurrentChiller.ResumeLayout(False)
        Me.fra_CurrentChiller.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
