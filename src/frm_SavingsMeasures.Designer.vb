<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SavingsMeasures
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_SavingsMeasures))
        Me.fra_SlidingCWT = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_CurrentFollow = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_CWTFollow = New System.Windows.Forms.Label()
        Me.lbl_CWTFollow_2 = New System.Windows.Forms.Label()
        Me.cbo_CWTFollow = New System.Windows.Forms.ComboBox()
        Me.cbo_SlidingCWT_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_SlidingCWT_YN = New System.Windows.Forms.Label()
        Me.fra_ReplaceChillers = New System.Windows.Forms.GroupBox()
        Me.lbl_ReplaceChillers_Y = New System.Windows.Forms.Label()
        Me.cbo_ReplaceChillers_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_ReplaceChillers_YN = New System.Windows.Forms.Label()
        Me.fra_PumpVSD = New System.Windows.Forms.GroupBox()
        Me.cbo_VSDCWPump_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_VSDCWPump_YN = New System.Windows.Forms.Label()
        Me.cbo_VSDCHWPump_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_VSDCHWPump_YN = New System.Windows.Forms.Label()
        Me.fra_TowerVSD_YN = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_CurrentTower = New System.Windows.Forms.TextBox()
        Me.cbo_ProposedTower = New System.Windows.Forms.ComboBox()
        Me.cbo_UpgradeTower_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_UpgradeTower_YN = New System.Windows.Forms.Label()
        Me.lbl_ProposedTower = New System.Windows.Forms.Label()
        Me.lbl_CurrentTower = New System.Windows.Forms.Label()
        Me.fra_DecreaseCWT = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_CurrentCWT = New System.Windows.Forms.TextBox()
        Me.cbo_ProposedCWT = New System.Windows.Forms.ComboBox()
        Me.lbl_ProposedCWT_2 = New System.Windows.Forms.Label()
        Me.lbl_CurrentCWT_2 = New System.Windows.Forms.Label()
        Me.lbl_DecreaseCWT_YN = New System.Windows.Forms.Label()
        Me.cbo_DecreaseCWT_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_ProposedCWT = New System.Windows.Forms.Label()
        Me.lbl_CurrentCWT = New System.Windows.Forms.Label()
        Me.fra_IncreaseCHWT = New System.Windows.Forms.GroupBox()
        Me.txt_CurrentCHWT = New System.Windows.Forms.TextBox()
        Me.lbl_ProposedCHWT_2 = New System.Windows.Forms.Label()
        Me.cbo_ProposedCHWT = New System.Windows.Forms.ComboBox()
        Me.cbo_IncreaseCHWT_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_ProposedCHWT = New System.Windows.Forms.Label()
        Me.lbl_CurrentCHWT_2 = New System.Windows.Forms.Label()
        Me.lbl_IncreaseCHWT_YN = New System.Windows.Forms.Label()
        Me.lbl_CurrentCHWT = New System.Windows.Forms.Label()
        Me.cmd_GoBackOutput = New System.Windows.Forms.Button()
        Me.cmd_Exit = New System.Windows.Forms.Button()
        Me.cmd_Help = New System.Windows.Forms.Button()
        Me.cmd_InputNew = New System.Windows.Forms.Button()
        Me.fra_FreeCool = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_HEXTemp2 = New System.Windows.Forms.Label()
        Me.cbo_HEXTemp = New System.Windows.Forms.ComboBox()
        Me.lbl_HEXTemp1 = New System.Windows.Forms.Label()
        Me.cbo_HEX_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_HEX_YN = New System.Windows.Forms.Label()
        Me.cbo_FreeCool_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_FC_YN = New System.Windows.Forms.Label()
        Me.fra_ChillerVSD = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_CentrifugalNum = New System.Windows.Forms.TextBox()
        Me.cbo_InstallVSD = New System.Windows.Forms.ComboBox()
        Me.lbl_InstallVSD = New System.Windows.Forms.Label()
        Me.lbl_CentrifugalNum = New System.Windows.Forms.Label()
        Me.fra_Refrigerant = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbo_ProposedRefrig = New System.Windows.Forms.ComboBox()
        Me.lbl_ProposedRefrig = New System.Windows.Forms.Label()
        Me.cbo_CurrentRefrig = New System.Windows.Forms.ComboBox()
        Me.lbl_CurrentRefrig = New System.Windows.Forms.Label()
        Me.cbo_Refrig_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_RefrigChange = New System.Windows.Forms.Label()
        Me.lbl_Opportunity1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fra_SlidingCWT.SuspendLayout()
        Me.fra_ReplaceChillers.SuspendLayout()
        Me.fra_PumpVSD.SuspendLayout()
        Me.fra_TowerVSD_YN.SuspendLayout()
        Me.fra_DecreaseCWT.SuspendLayout()
        Me.fra_IncreaseCHWT.SuspendLayout()
        Me.fra_FreeCool.SuspendLayout()
        Me.fra_ChillerVSD.SuspendLayout()
        Me.fra_Refrigerant.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fra_SlidingCWT
        '
        Me.fra_SlidingCWT.Controls.Add(Me.Label10)
        Me.fra_SlidingCWT.Controls.Add(Me.Label13)
        Me.fra_SlidingCWT.Controls.Add(Me.Label6)
        Me.fra_SlidingCWT.Controls.Add(Me.Label12)
        Me.fra_SlidingCWT.Controls.Add(Me.txt_CurrentFollow)
        Me.fra_SlidingCWT.Controls.Add(Me.Label11)
        Me.fra_SlidingCWT.Controls.Add(Me.lbl_CWTFollow)
        Me.fra_SlidingCWT.Controls.Add(Me.lbl_CWTFollow_2)
        Me.fra_SlidingCWT.Controls.Add(Me.cbo_CWTFollow)
        Me.fra_SlidingCWT.Controls.Add(Me.cbo_SlidingCWT_YN)
        Me.fra_SlidingCWT.Controls.Add(Me.lbl_SlidingCWT_YN)
        Me.fra_SlidingCWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_SlidingCWT.Location = New System.Drawing.Point(5, 193)
        Me.fra_SlidingCWT.Name = "fra_SlidingCWT"
        Me.fra_SlidingCWT.Size = New System.Drawing.Size(658, 52)
        Me.fra_SlidingCWT.TabIndex = 31
        Me.fra_SlidingCWT.TabStop = False
        Me.fra_SlidingCWT.Text = "Use Sliding Condenser Water Temperature"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(8, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(443, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Cannot be used when Decreasing Condenser Water Supply Temperature"
        Me.Label10.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(512, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Proposed"
        Me.Label13.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(8, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(287, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Cannot be considered in an Air-Cooled system."
        Me.Label6.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(410, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Current"
        Me.Label12.Visible = False
        '
        'txt_CurrentFollow
        '
        Me.txt_CurrentFollow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CurrentFollow.Location = New System.Drawing.Point(407, 28)
        Me.txt_CurrentFollow.Name = "txt_CurrentFollow"
        Me.txt_CurrentFollow.ReadOnly = True
        Me.txt_CurrentFollow.Size = New System.Drawing.Size(62, 20)
        Me.txt_CurrentFollow.TabIndex = 21
        Me.txt_CurrentFollow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(478, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "ºF"
        Me.Label11.Visible = False
        '
        'lbl_CWTFollow
        '
        Me.lbl_CWTFollow.AutoSize = True
        Me.lbl_CWTFollow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CWTFollow.Location = New System.Drawing.Point(223, 31)
        Me.lbl_CWTFollow.Name = "lbl_CWTFollow"
        Me.lbl_CWTFollow.Size = New System.Drawing.Size(172, 13)
        Me.lbl_CWTFollow.TabIndex = 15
        Me.lbl_CWTFollow.Text = "CWT follows ambient wet-bulb plus"
        Me.lbl_CWTFollow.Visible = False
        '
        'lbl_CWTFollow_2
        '
        Me.lbl_CWTFollow_2.AutoSize = True
        Me.lbl_CWTFollow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CWTFollow_2.Location = New System.Drawing.Point(586, 31)
        Me.lbl_CWTFollow_2.Name = "lbl_CWTFollow_2"
        Me.lbl_CWTFollow_2.Size = New System.Drawing.Size(17, 13)
        Me.lbl_CWTFollow_2.TabIndex = 18
        Me.lbl_CWTFollow_2.Text = "ºF"
        Me.lbl_CWTFollow_2.Visible = False
        '
        'cbo_CWTFollow
        '
        Me.cbo_CWTFollow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CWTFollow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_CWTFollow.FormattingEnabled = True
        Me.cbo_CWTFollow.Location = New System.Drawing.Point(502, 28)
        Me.cbo_CWTFollow.Name = "cbo_CWTFollow"
        Me.cbo_CWTFollow.Size = New System.Drawing.Size(78, 21)
        Me.cbo_CWTFollow.TabIndex = 17
        Me.cbo_CWTFollow.Visible = False
        '
        'cbo_SlidingCWT_YN
        '
        Me.cbo_SlidingCWT_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_SlidingCWT_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_SlidingCWT_YN.FormattingEnabled = True
        Me.cbo_SlidingCWT_YN.Location = New System.Drawing.Point(148, 25)
        Me.cbo_SlidingCWT_YN.Name = "cbo_SlidingCWT_YN"
        Me.cbo_SlidingCWT_YN.Size = New System.Drawing.Size(49, 21)
        Me.cbo_SlidingCWT_YN.TabIndex = 14
        '
        'lbl_SlidingCWT_YN
        '
        Me.lbl_SlidingCWT_YN.AutoSize = True
        Me.lbl_SlidingCWT_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_SlidingCWT_YN.Location = New System.Drawing.Point(13, 28)
        Me.lbl_SlidingCWT_YN.Name = "lbl_SlidingCWT_YN"
        Me.lbl_SlidingCWT_YN.Size = New System.Drawing.Size(129, 13)
        Me.lbl_SlidingCWT_YN.TabIndex = 13
        Me.lbl_SlidingCWT_YN.Text = "Use Sliding Temperature?"
        '
        'fra_ReplaceChillers
        '
        Me.fra_ReplaceChillers.Controls.Add(Me.lbl_ReplaceChillers_Y)
        Me.fra_ReplaceChillers.Controls.Add(Me.cbo_ReplaceChillers_YN)
        Me.fra_ReplaceChillers.Controls.Add(Me.lbl_ReplaceChillers_YN)
        Me.fra_ReplaceChillers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_ReplaceChillers.Location = New System.Drawing.Point(5, 317)
        Me.fra_ReplaceChillers.Name = "fra_ReplaceChillers"
        Me.fra_ReplaceChillers.Size = New System.Drawing.Size(658, 52)
        Me.fra_ReplaceChillers.TabIndex = 30
        Me.fra_ReplaceChillers.TabStop = False
        Me.fra_ReplaceChillers.Text = "Replace Chiller(s)"
        '
        'lbl_ReplaceChillers_Y
        '
        Me.lbl_ReplaceChillers_Y.AutoSize = True
        Me.lbl_ReplaceChillers_Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ReplaceChillers_Y.ForeColor = System.Drawing.Color.Red
        Me.lbl_ReplaceChillers_Y.Location = New System.Drawing.Point(182, 28)
        Me.lbl_ReplaceChillers_Y.Name = "lbl_ReplaceChillers_Y"
        Me.lbl_ReplaceChillers_Y.Size = New System.Drawing.Size(269, 13)
        Me.lbl_ReplaceChillers_Y.TabIndex = 15
        Me.lbl_ReplaceChillers_Y.Text = "New chillers may be selected on the New Input Screen."
        Me.lbl_ReplaceChillers_Y.Visible = False
        '
        'cbo_ReplaceChillers_YN
        '
        Me.cbo_ReplaceChillers_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_ReplaceChillers_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_ReplaceChillers_YN.FormattingEnabled = True
        Me.cbo_ReplaceChillers_YN.Location = New System.Drawing.Point(109, 25)
        Me.cbo_ReplaceChillers_YN.Name = "cbo_ReplaceChillers_YN"
        Me.cbo_ReplaceChillers_YN.Size = New System.Drawing.Size(49, 21)
        Me.cbo_ReplaceChillers_YN.TabIndex = 14
        '
        'lbl_ReplaceChillers_YN
        '
        Me.lbl_ReplaceChillers_YN.AutoSize = True
        Me.lbl_ReplaceChillers_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ReplaceChillers_YN.Location = New System.Drawing.Point(13, 28)
        Me.lbl_ReplaceChillers_YN.Name = "lbl_ReplaceChillers_YN"
        Me.lbl_ReplaceChillers_YN.Size = New System.Drawing.Size(95, 13)
        Me.lbl_ReplaceChillers_YN.TabIndex = 13
        Me.lbl_ReplaceChillers_YN.Text = "Replace Chiller(s)?"
        '
        'fra_PumpVSD
        '
        Me.fra_PumpVSD.Controls.Add(Me.cbo_VSDCWPump_YN)
        Me.fra_PumpVSD.Controls.Add(Me.lbl_VSDCWPump_YN)
        Me.fra_PumpVSD.Controls.Add(Me.cbo_VSDCHWPump_YN)
        Me.fra_PumpVSD.Controls.Add(Me.lbl_VSDCHWPump_YN)
        Me.fra_PumpVSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_PumpVSD.Location = New System.Drawing.Point(4, 251)
        Me.fra_PumpVSD.Name = "fra_PumpVSD"
        Me.fra_PumpVSD.Size = New System.Drawing.Size(658, 60)
        Me.fra_PumpVSD.TabIndex = 29
        Me.fra_PumpVSD.TabStop = False
        Me.fra_PumpVSD.Text = "Apply Variable Speed Control to Chilled and/or Condenser Water Pump(s)"
        '
        'cbo_VSDCWPump_YN
        '
        Me.cbo_VSDCWPump_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_VSDCWPump_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_VSDCWPump_YN.FormattingEnabled = True
        Me.cbo_VSDCWPump_YN.Location = New System.Drawing.Point(357, 29)
        Me.cbo_VSDCWPump_YN.Name = "cbo_VSDCWPump_YN"
        Me.cbo_VSDCWPump_YN.Size = New System.Drawing.Size(49, 21)
        Me.cbo_VSDCWPump_YN.TabIndex = 15
        '
        'lbl_VSDCWPump_YN
        '
        Me.lbl_VSDCWPump_YN.AutoSize = True
        Me.lbl_VSDCWPump_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_VSDCWPump_YN.Location = New System.Drawing.Point(224, 28)
        Me.lbl_VSDCWPump_YN.Name = "lbl_VSDCWPump_YN"
        Me.lbl_VSDCWPump_YN.Size = New System.Drawing.Size(127, 13)
        Me.lbl_VSDCWPump_YN.TabIndex = 14
        Me.lbl_VSDCWPump_YN.Text = "Apply VSD to CW Pump?"
        '
        'cbo_VSDCHWPump_YN
        '
        Me.cbo_VSDCHWPump_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_VSDCHWPump_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_VSDCHWPump_YN.FormattingEnabled = True
        Me.cbo_VSDCHWPump_YN.Location = New System.Drawing.Point(153, 29)
        Me.cbo_VSDCHWPump_YN.Name = "cbo_VSDCHWPump_YN"
        Me.cbo_VSDCHWPump_YN.Size = New System.Drawing.Size(49, 21)
        Me.cbo_VSDCHWPump_YN.TabIndex = 13
        '
        'lbl_VSDCHWPump_YN
        '
        Me.lbl_VSDCHWPump_YN.AutoSize = True
        Me.lbl_VSDCHWPump_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_VSDCHWPump_YN.Location = New System.Drawing.Point(12, 32)
        Me.lbl_VSDCHWPump_YN.Name = "lbl_VSDCHWPump_YN"
        Me.lbl_VSDCHWPump_YN.Size = New System.Drawing.Size(135, 13)
        Me.lbl_VSDCHWPump_YN.TabIndex = 12
        Me.lbl_VSDCHWPump_YN.Text = "Apply VSD to CHW Pump?"
        '
        'fra_TowerVSD_YN
        '
        Me.fra_TowerVSD_YN.Controls.Add(Me.Label2)
        Me.fra_TowerVSD_YN.Controls.Add(Me.txt_CurrentTower)
        Me.fra_TowerVSD_YN.Controls.Add(Me.cbo_ProposedTower)
        Me.fra_TowerVSD_YN.Controls.Add(Me.cbo_UpgradeTower_YN)
        Me.fra_TowerVSD_YN.Controls.Add(Me.lbl_UpgradeTower_YN)
        Me.fra_TowerVSD_YN.Controls.Add(Me.lbl_ProposedTower)
        Me.fra_TowerVSD_YN.Controls.Add(Me.lbl_CurrentTower)
        Me.fra_TowerVSD_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_TowerVSD_YN.Location = New System.Drawing.Point(5, 375)
        Me.fra_TowerVSD_YN.Name = "fra_TowerVSD_YN"
        Me.fra_TowerVSD_YN.Size = New System.Drawing.Size(657, 52)
        Me.fra_TowerVSD_YN.TabIndex = 28
        Me.fra_TowerVSD_YN.TabStop = False
        Me.fra_TowerVSD_YN.Text = "Upgrade Cooling Tower Fan Speed Control"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(12, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(287, 16)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Cannot be considered in an Air-Cooled system."
        Me.Label2.Visible = False
        '
        'txt_CurrentTower
        '
        Me.txt_CurrentTower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CurrentTower.Location = New System.Drawing.Point(261, 25)
        Me.txt_CurrentTower.Name = "txt_CurrentTower"
        Me.txt_CurrentTower.ReadOnly = True
        Me.txt_CurrentTower.Size = New System.Drawing.Size(144, 20)
        Me.txt_CurrentTower.TabIndex = 19
        Me.txt_CurrentTower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_CurrentTower.Visible = False
        '
        'cbo_ProposedTower
        '
        Me.cbo_ProposedTower.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_ProposedTower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_ProposedTower.FormattingEnabled = True
        Me.cbo_ProposedTower.Location = New System.Drawing.Point(502, 25)
        Me.cbo_ProposedTower.Name = "cbo_ProposedTower"
        Me.cbo_ProposedTower.Size = New System.Drawing.Size(148, 21)
        Me.cbo_ProposedTower.TabIndex = 21
        Me.cbo_ProposedTower.Visible = False
        '
        'cbo_UpgradeTower_YN
        '
        Me.cbo_UpgradeTower_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_UpgradeTower_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_UpgradeTower_YN.FormattingEnabled = True
        Me.cbo_UpgradeTower_YN.Location = New System.Drawing.Point(126, 25)
        Me.cbo_UpgradeTower_YN.Name = "cbo_UpgradeTower_YN"
        Me.cbo_UpgradeTower_YN.Size = New System.Drawing.Size(49, 21)
        Me.cbo_UpgradeTower_YN.TabIndex = 17
        '
        'lbl_UpgradeTower_YN
        '
        Me.lbl_UpgradeTower_YN.AutoSize = True
        Me.lbl_UpgradeTower_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_UpgradeTower_YN.Location = New System.Drawing.Point(11, 28)
        Me.lbl_UpgradeTower_YN.Name = "lbl_UpgradeTower_YN"
        Me.lbl_UpgradeTower_YN.Size = New System.Drawing.Size(111, 13)
        Me.lbl_UpgradeTower_YN.TabIndex = 12
        Me.lbl_UpgradeTower_YN.Text = "Upgrade Fan Control?"
        '
        'lbl_ProposedTower
        '
        Me.lbl_ProposedTower.AutoSize = True
        Me.lbl_ProposedTower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProposedTower.Location = New System.Drawing.Point(404, 28)
        Me.lbl_ProposedTower.Name = "lbl_ProposedTower"
        Me.lbl_ProposedTower.Size = New System.Drawing.Size(94, 13)
        Me.lbl_ProposedTower.TabIndex = 20
        Me.lbl_ProposedTower.Text = "Proposed Control?"
        Me.lbl_ProposedTower.Visible = False
        '
        'lbl_CurrentTower
        '
        Me.lbl_CurrentTower.AutoSize = True
        Me.lbl_CurrentTower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CurrentTower.Location = New System.Drawing.Point(181, 28)
        Me.lbl_CurrentTower.Name = "lbl_CurrentTower"
        Me.lbl_CurrentTower.Size = New System.Drawing.Size(77, 13)
        Me.lbl_CurrentTower.TabIndex = 18
        Me.lbl_CurrentTower.Text = "Current Control"
        Me.lbl_CurrentTower.Visible = False
        '
        'fra_DecreaseCWT
        '
        Me.fra_DecreaseCWT.Controls.Add(Me.Label9)
        Me.fra_DecreaseCWT.Controls.Add(Me.Label1)
        Me.fra_DecreaseCWT.Controls.Add(Me.txt_CurrentCWT)
        Me.fra_DecreaseCWT.Controls.Add(Me.cbo_ProposedCWT)
        Me.fra_DecreaseCWT.Controls.Add(Me.lbl_ProposedCWT_2)
        Me.fra_DecreaseCWT.Controls.Add(Me.lbl_CurrentCWT_2)
        Me.fra_DecreaseCWT.Controls.Add(Me.lbl_DecreaseCWT_YN)
        Me.fra_DecreaseCWT.Controls.Add(Me.cbo_DecreaseCWT_YN)
        Me.fra_DecreaseCWT.Controls.Add(Me.lbl_ProposedCWT)
        Me.fra_DecreaseCWT.Controls.Add(Me.lbl_CurrentCWT)
        Me.fra_DecreaseCWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_DecreaseCWT.Location = New System.Drawing.Point(5, 134)
        Me.fra_DecreaseCWT.Name = "fra_DecreaseCWT"
        Me.fra_DecreaseCWT.Size = New System.Drawing.Size(658, 53)
        Me.fra_DecreaseCWT.TabIndex = 27
        Me.fra_DecreaseCWT.TabStop = False
        Me.fra_DecreaseCWT.Text = "Decrease Condenser Cooling Water Supply Temperature"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(8, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(360, 16)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Cannot be used with Sliding Condenser Water Temperature"
        Me.Label9.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(11, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(287, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Cannot be considered in an Air-Cooled system."
        Me.Label1.Visible = False
        '
        'txt_CurrentCWT
        '
        Me.txt_CurrentCWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CurrentCWT.Location = New System.Drawing.Point(279, 24)
        Me.txt_CurrentCWT.Name = "txt_CurrentCWT"
        Me.txt_CurrentCWT.ReadOnly = True
        Me.txt_CurrentCWT.Size = New System.Drawing.Size(62, 20)
        Me.txt_CurrentCWT.TabIndex = 17
        Me.txt_CurrentCWT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_CurrentCWT.Visible = False
        '
        'cbo_ProposedCWT
        '
        Me.cbo_ProposedCWT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_ProposedCWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_ProposedCWT.FormattingEnabled = True
        Me.cbo_ProposedCWT.Location = New System.Drawing.Point(504, 24)
        Me.cbo_ProposedCWT.Name = "cbo_ProposedCWT"
        Me.cbo_ProposedCWT.Size = New System.Drawing.Size(78, 21)
        Me.cbo_ProposedCWT.TabIndex = 16
        Me.cbo_ProposedCWT.Visible = False
        '
        'lbl_ProposedCWT_2
        '
        Me.lbl_ProposedCWT_2.AutoSize = True
        Me.lbl_ProposedCWT_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProposedCWT_2.Location = New System.Drawing.Point(588, 27)
        Me.lbl_ProposedCWT_2.Name = "lbl_ProposedCWT_2"
        Me.lbl_ProposedCWT_2.Size = New System.Drawing.Size(17, 13)
        Me.lbl_ProposedCWT_2.TabIndex = 9
        Me.lbl_ProposedCWT_2.Text = "ºF"
        Me.lbl_ProposedCWT_2.Visible = False
        '
        'lbl_CurrentCWT_2
        '
        Me.lbl_CurrentCWT_2.AutoSize = True
        Me.lbl_CurrentCWT_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CurrentCWT_2.Location = New System.Drawing.Point(347, 27)
        Me.lbl_CurrentCWT_2.Name = "lbl_CurrentCWT_2"
        Me.lbl_CurrentCWT_2.Size = New System.Drawing.Size(17, 13)
        Me.lbl_CurrentCWT_2.TabIndex = 10
        Me.lbl_CurrentCWT_2.Text = "ºF"
        Me.lbl_CurrentCWT_2.Visible = False
        '
        'lbl_DecreaseCWT_YN
        '
        Me.lbl_DecreaseCWT_YN.AutoSize = True
        Me.lbl_DecreaseCWT_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DecreaseCWT_YN.Location = New System.Drawing.Point(12, 27)
        Me.lbl_DecreaseCWT_YN.Name = "lbl_DecreaseCWT_YN"
        Me.lbl_DecreaseCWT_YN.Size = New System.Drawing.Size(87, 13)
        Me.lbl_DecreaseCWT_YN.TabIndex = 11
        Me.lbl_DecreaseCWT_YN.Text = "Decrease CWT?"
        '
        'cbo_DecreaseCWT_YN
        '
        Me.cbo_DecreaseCWT_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_DecreaseCWT_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_DecreaseCWT_YN.FormattingEnabled = True
        Me.cbo_DecreaseCWT_YN.Location = New System.Drawing.Point(107, 24)
        Me.cbo_DecreaseCWT_YN.Name = "cbo_DecreaseCWT_YN"
        Me.cbo_DecreaseCWT_YN.Size = New System.Drawing.Size(49, 21)
        Me.cbo_DecreaseCWT_YN.TabIndex = 12
        '
        'lbl_ProposedCWT
        '
        Me.lbl_ProposedCWT.AutoSize = True
        Me.lbl_ProposedCWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProposedCWT.Location = New System.Drawing.Point(377, 27)
        Me.lbl_ProposedCWT.Name = "lbl_ProposedCWT"
        Me.lbl_ProposedCWT.Size = New System.Drawing.Size(121, 13)
        Me.lbl_ProposedCWT.TabIndex = 15
        Me.lbl_ProposedCWT.Text = "Proposed Temperature?"
        Me.lbl_ProposedCWT.Visible = False
        '
        'lbl_CurrentCWT
        '
        Me.lbl_CurrentCWT.AutoSize = True
        Me.lbl_CurrentCWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CurrentCWT.Location = New System.Drawing.Point(168, 27)
        Me.lbl_CurrentCWT.Name = "lbl_CurrentCWT"
        Me.lbl_CurrentCWT.Size = New System.Drawing.Size(104, 13)
        Me.lbl_CurrentCWT.TabIndex = 13
        Me.lbl_CurrentCWT.Text = "Current Temperature"
        Me.lbl_CurrentCWT.Visible = False
        '
        'fra_IncreaseCHWT
        '
        Me.fra_IncreaseCHWT.Controls.Add(Me.txt_CurrentCHWT)
        Me.fra_IncreaseCHWT.Controls.Add(Me.lbl_ProposedCHWT_2)
        Me.fra_IncreaseCHWT.Controls.Add(Me.cbo_ProposedCHWT)
        Me.fra_IncreaseCHWT.Controls.Add(Me.cbo_IncreaseCHWT_YN)
        Me.fra_IncreaseCHWT.Controls.Add(Me.lbl_ProposedCHWT)
        Me.fra_IncreaseCHWT.Controls.Add(Me.lbl_CurrentCHWT_2)
        Me.fra_IncreaseCHWT.Controls.Add(Me.lbl_IncreaseCHWT_YN)
        Me.fra_IncreaseCHWT.Controls.Add(Me.lbl_CurrentCHWT)
        Me.fra_IncreaseCHWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_IncreaseCHWT.Location = New System.Drawing.Point(6, 77)
        Me.fra_IncreaseCHWT.Name = "fra_IncreaseCHWT"
        Me.fra_IncreaseCHWT.Size = New System.Drawing.Size(658, 51)
        Me.fra_IncreaseCHWT.TabIndex = 26
        Me.fra_IncreaseCHWT.TabStop = False
        Me.fra_IncreaseCHWT.Text = "Increase Chilled Water Temperature Setpoint"
        '
        'txt_CurrentCHWT
        '
        Me.txt_CurrentCHWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CurrentCHWT.Location = New System.Drawing.Point(278, 25)
        Me.txt_CurrentCHWT.Name = "txt_CurrentCHWT"
        Me.txt_CurrentCHWT.ReadOnly = True
        Me.txt_CurrentCHWT.Size = New System.Drawing.Size(62, 20)
        Me.txt_CurrentCHWT.TabIndex = 16
        Me.txt_CurrentCHWT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_ProposedCHWT_2
        '
        Me.lbl_ProposedCHWT_2.AutoSize = True
        Me.lbl_ProposedCHWT_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProposedCHWT_2.Location = New System.Drawing.Point(587, 26)
        Me.lbl_ProposedCHWT_2.Name = "lbl_ProposedCHWT_2"
        Me.lbl_ProposedCHWT_2.Size = New System.Drawing.Size(17, 13)
        Me.lbl_ProposedCHWT_2.TabIndex = 11
        Me.lbl_ProposedCHWT_2.Text = "ºF"
        '
        'cbo_ProposedCHWT
        '
        Me.cbo_ProposedCHWT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_ProposedCHWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_ProposedCHWT.FormattingEnabled = True
        Me.cbo_ProposedCHWT.Location = New System.Drawing.Point(503, 23)
        Me.cbo_ProposedCHWT.Name = "cbo_ProposedCHWT"
        Me.cbo_ProposedCHWT.Size = New System.Drawing.Size(78, 21)
        Me.cbo_ProposedCHWT.TabIndex = 10
        '
        'cbo_IncreaseCHWT_YN
        '
        Me.cbo_IncreaseCHWT_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_IncreaseCHWT_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_IncreaseCHWT_YN.FormattingEnabled = True
        Me.cbo_IncreaseCHWT_YN.Location = New System.Drawing.Point(107, 23)
        Me.cbo_IncreaseCHWT_YN.Name = "cbo_IncreaseCHWT_YN"
        Me.cbo_IncreaseCHWT_YN.Size = New System.Drawing.Size(49, 21)
        Me.cbo_IncreaseCHWT_YN.TabIndex = 3
        '
        'lbl_ProposedCHWT
        '
        Me.lbl_ProposedCHWT.AutoSize = True
        Me.lbl_ProposedCHWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProposedCHWT.Location = New System.Drawing.Point(376, 26)
        Me.lbl_ProposedCHWT.Name = "lbl_ProposedCHWT"
        Me.lbl_ProposedCHWT.Size = New System.Drawing.Size(121, 13)
        Me.lbl_ProposedCHWT.TabIndex = 9
        Me.lbl_ProposedCHWT.Text = "Proposed Temperature?"
        '
        'lbl_CurrentCHWT_2
        '
        Me.lbl_CurrentCHWT_2.AutoSize = True
        Me.lbl_CurrentCHWT_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CurrentCHWT_2.Location = New System.Drawing.Point(346, 26)
        Me.lbl_CurrentCHWT_2.Name = "lbl_CurrentCHWT_2"
        Me.lbl_CurrentCHWT_2.Size = New System.Drawing.Size(17, 13)
        Me.lbl_CurrentCHWT_2.TabIndex = 8
        Me.lbl_CurrentCHWT_2.Text = "ºF"
        '
        'lbl_IncreaseCHWT_YN
        '
        Me.lbl_IncreaseCHWT_YN.AutoSize = True
        Me.lbl_IncreaseCHWT_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IncreaseCHWT_YN.Location = New System.Drawing.Point(11, 26)
        Me.lbl_IncreaseCHWT_YN.Name = "lbl_IncreaseCHWT_YN"
        Me.lbl_IncreaseCHWT_YN.Size = New System.Drawing.Size(90, 13)
        Me.lbl_IncreaseCHWT_YN.TabIndex = 0
        Me.lbl_IncreaseCHWT_YN.Text = "Increase CHWT?"
        '
        'lbl_CurrentCHWT
        '
        Me.lbl_CurrentCHWT.AutoSize = True
        Me.lbl_CurrentCHWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CurrentCHWT.Location = New System.Drawing.Point(168, 26)
        Me.lbl_CurrentCHWT.Name = "lbl_CurrentCHWT"
        Me.lbl_CurrentCHWT.Size = New System.Drawing.Size(104, 13)
        Me.lbl_CurrentCHWT.TabIndex = 7
        Me.lbl_CurrentCHWT.Text = "Current Temperature"
        '
        'cmd_GoBackOutput
        '
        Me.cmd_GoBackOutput.Location = New System.Drawing.Point(15, 595)
        Me.cmd_GoBackOutput.Name = "cmd_GoBackOutput"
        Me.cmd_GoBackOutput.Size = New System.Drawing.Size(83, 51)
        Me.cmd_GoBackOutput.TabIndex = 25
        Me.cmd_GoBackOutput.Text = "Go Back to Output"
        Me.cmd_GoBackOutput.UseVisualStyleBackColor = True
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Location = New System.Drawing.Point(520, 595)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(83, 51)
        Me.cmd_Exit.TabIndex = 24
        Me.cmd_Exit.Text = "Exit Program"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_Help
        '
        Me.cmd_Help.Location = New System.Drawing.Point(355, 595)
        Me.cmd_Help.Name = "cmd_Help"
        Me.cmd_Help.Size = New System.Drawing.Size(83, 51)
        Me.cmd_Help.TabIndex = 23
        Me.cmd_Help.Text = "Help"
        Me.cmd_Help.UseVisualStyleBackColor = True
        '
        'cmd_InputNew
        '
        Me.cmd_InputNew.Location = New System.Drawing.Point(266, 595)
        Me.cmd_InputNew.Name = "cmd_InputNew"
        Me.cmd_InputNew.Size = New System.Drawing.Size(83, 51)
        Me.cmd_InputNew.TabIndex = 22
        Me.cmd_InputNew.Text = "Go To New Input Screen"
        Me.cmd_InputNew.UseVisualStyleBackColor = True
        '
        'fra_FreeCool
        '
        Me.fra_FreeCool.Controls.Add(Me.Label7)
        Me.fra_FreeCool.Controls.Add(Me.Label4)
        Me.fra_FreeCool.Controls.Add(Me.lbl_HEXTemp2)
        Me.fra_FreeCool.Controls.Add(Me.cbo_HEXTemp)
        Me.fra_FreeCool.Controls.Add(Me.lbl_HEXTemp1)
        Me.fra_FreeCool.Controls.Add(Me.cbo_HEX_YN)
        Me.fra_FreeCool.Controls.Add(Me.lbl_HEX_YN)
        Me.fra_FreeCool.Controls.Add(Me.cbo_FreeCool_YN)
        Me.fra_FreeCool.Controls.Add(Me.lbl_FC_YN)
        Me.fra_FreeCool.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_FreeCool.Location = New System.Drawing.Point(5, 433)
        Me.fra_FreeCool.Name = "fra_FreeCool"
        Me.fra_FreeCool.Size = New System.Drawing.Size(658, 56)
        Me.fra_FreeCool.TabIndex = 20
        Me.fra_FreeCool.TabStop = False
        Me.fra_FreeCool.Text = "Use Free Cooling when Possible"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(14, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(228, 16)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Free Cooling is already implemented"
        Me.Label7.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(12, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(287, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Cannot be considered in an Air-Cooled system."
        Me.Label4.Visible = False
        '
        'lbl_HEXTemp2
        '
        Me.lbl_HEXTemp2.AutoSize = True
        Me.lbl_HEXTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HEXTemp2.Location = New System.Drawing.Point(585, 28)
        Me.lbl_HEXTemp2.Name = "lbl_HEXTemp2"
        Me.lbl_HEXTemp2.Size = New System.Drawing.Size(17, 13)
        Me.lbl_HEXTemp2.TabIndex = 7
        Me.lbl_HEXTemp2.Text = "ºF"
        Me.lbl_HEXTemp2.Visible = False
        '
        'cbo_HEXTemp
        '
        Me.cbo_HEXTemp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_HEXTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_HEXTemp.FormattingEnabled = True
        Me.cbo_HEXTemp.Location = New System.Drawing.Point(537, 24)
        Me.cbo_HEXTemp.Name = "cbo_HEXTemp"
        Me.cbo_HEXTemp.Size = New System.Drawing.Size(42, 21)
        Me.cbo_HEXTemp.TabIndex = 6
        Me.cbo_HEXTemp.Visible = False
        '
        'lbl_HEXTemp1
        '
        Me.lbl_HEXTemp1.AutoSize = True
        Me.lbl_HEXTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HEXTemp1.Location = New System.Drawing.Point(389, 28)
        Me.lbl_HEXTemp1.Name = "lbl_HEXTemp1"
        Me.lbl_HEXTemp1.Size = New System.Drawing.Size(142, 13)
        Me.lbl_HEXTemp1.TabIndex = 5
        Me.lbl_HEXTemp1.Text = "HEX approach temperature?"
        Me.lbl_HEXTemp1.Visible = False
        '
        'cbo_HEX_YN
        '
        Me.cbo_HEX_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_HEX_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_HEX_YN.FormattingEnabled = True
        Me.cbo_HEX_YN.Location = New System.Drawing.Point(333, 25)
        Me.cbo_HEX_YN.Name = "cbo_HEX_YN"
        Me.cbo_HEX_YN.Size = New System.Drawing.Size(50, 21)
        Me.cbo_HEX_YN.TabIndex = 4
        Me.cbo_HEX_YN.Visible = False
        '
        'lbl_HEX_YN
        '
        Me.lbl_HEX_YN.AutoSize = True
        Me.lbl_HEX_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HEX_YN.Location = New System.Drawing.Point(197, 27)
        Me.lbl_HEX_YN.Name = "lbl_HEX_YN"
        Me.lbl_HEX_YN.Size = New System.Drawing.Size(130, 13)
        Me.lbl_HEX_YN.TabIndex = 3
        Me.lbl_HEX_YN.Text = "Heat exchanger required?"
        Me.lbl_HEX_YN.Visible = False
        '
        'cbo_FreeCool_YN
        '
        Me.cbo_FreeCool_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_FreeCool_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_FreeCool_YN.FormattingEnabled = True
        Me.cbo_FreeCool_YN.Location = New System.Drawing.Point(136, 23)
        Me.cbo_FreeCool_YN.Name = "cbo_FreeCool_YN"
        Me.cbo_FreeCool_YN.Size = New System.Drawing.Size(49, 21)
        Me.cbo_FreeCool_YN.TabIndex = 2
        '
        'lbl_FC_YN
        '
        Me.lbl_FC_YN.AutoSize = True
        Me.lbl_FC_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FC_YN.Location = New System.Drawing.Point(12, 28)
        Me.lbl_FC_YN.Name = "lbl_FC_YN"
        Me.lbl_FC_YN.Size = New System.Drawing.Size(119, 13)
        Me.lbl_FC_YN.TabIndex = 1
        Me.lbl_FC_YN.Text = "Implement free cooling?"
        '
        'fra_ChillerVSD
        '
        Me.fra_ChillerVSD.Controls.Add(Me.Label5)
        Me.fra_ChillerVSD.Controls.Add(Me.txt_CentrifugalNum)
        Me.fra_ChillerVSD.Controls.Add(Me.cbo_InstallVSD)
        Me.fra_ChillerVSD.Controls.Add(Me.lbl_InstallVSD)
        Me.fra_ChillerVSD.Controls.Add(Me.lbl_CentrifugalNum)
        Me.fra_ChillerVSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_ChillerVSD.Location = New System.Drawing.Point(5, 538)
        Me.fra_ChillerVSD.Name = "fra_ChillerVSD"
        Me.fra_ChillerVSD.Size = New System.Drawing.Size(658, 51)
        Me.fra_ChillerVSD.TabIndex = 21
        Me.fra_ChillerVSD.TabStop = False
        Me.fra_ChillerVSD.Text = "Install a VSD on each Centrifugal Compressor Motor"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(12, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(307, 16)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "The system does not use centrifugal compressors."
        Me.Label5.Visible = False
        '
        'txt_CentrifugalNum
        '
        Me.txt_CentrifugalNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CentrifugalNum.Location = New System.Drawing.Point(162, 25)
        Me.txt_CentrifugalNum.Name = "txt_CentrifugalNum"
        Me.txt_CentrifugalNum.ReadOnly = True
        Me.txt_CentrifugalNum.Size = New System.Drawing.Size(37, 20)
        Me.txt_CentrifugalNum.TabIndex = 7
        Me.txt_CentrifugalNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbo_InstallVSD
        '
        Me.cbo_InstallVSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_InstallVSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_InstallVSD.FormattingEnabled = True
        Me.cbo_InstallVSD.Location = New System.Drawing.Point(277, 25)
        Me.cbo_InstallVSD.Name = "cbo_InstallVSD"
        Me.cbo_InstallVSD.Size = New System.Drawing.Size(50, 21)
        Me.cbo_InstallVSD.TabIndex = 4
        '
        'lbl_InstallVSD
        '
        Me.lbl_InstallVSD.AutoSize = True
        Me.lbl_InstallVSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_InstallVSD.Location = New System.Drawing.Point(205, 28)
        Me.lbl_InstallVSD.Name = "lbl_InstallVSD"
        Me.lbl_InstallVSD.Size = New System.Drawing.Size(70, 13)
        Me.lbl_InstallVSD.TabIndex = 3
        Me.lbl_InstallVSD.Text = "Install VSDs?"
        '
        'lbl_CentrifugalNum
        '
        Me.lbl_CentrifugalNum.AutoSize = True
        Me.lbl_CentrifugalNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CentrifugalNum.Location = New System.Drawing.Point(11, 30)
        Me.lbl_CentrifugalNum.Name = "lbl_CentrifugalNum"
        Me.lbl_CentrifugalNum.Size = New System.Drawing.Size(146, 13)
        Me.lbl_CentrifugalNum.TabIndex = 1
        Me.lbl_CentrifugalNum.Text = "Number of centrifugal chillers:"
        '
        'fra_Refrigerant
        '
        Me.fra_Refrigerant.Controls.Add(Me.Label3)
        Me.fra_Refrigerant.Controls.Add(Me.cbo_ProposedRefrig)
        Me.fra_Refrigerant.Controls.Add(Me.lbl_ProposedRefrig)
        Me.fra_Refrigerant.Controls.Add(Me.cbo_CurrentRefrig)
        Me.fra_Refrigerant.Controls.Add(Me.lbl_CurrentRefrig)
        Me.fra_Refrigerant.Controls.Add(Me.cbo_Refrig_YN)
        Me.fra_Refrigerant.Controls.Add(Me.lbl_RefrigChange)
        Me.fra_Refrigerant.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_Refrigerant.Location = New System.Drawing.Point(4, 487)
        Me.fra_Refrigerant.Name = "fra_Refrigerant"
        Me.fra_Refrigerant.Size = New System.Drawing.Size(658, 52)
        Me.fra_Refrigerant.TabIndex = 19
        Me.fra_Refrigerant.TabStop = False
        Me.fra_Refrigerant.Text = "Replace Chiller Refrigerant"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(21, -13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(287, 16)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Cannot be considered in an Air-Cooled system."
        Me.Label3.Visible = False
        '
        'cbo_ProposedRefrig
        '
        Me.cbo_ProposedRefrig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_ProposedRefrig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_ProposedRefrig.FormattingEnabled = True
        Me.cbo_ProposedRefrig.Location = New System.Drawing.Point(511, 25)
        Me.cbo_ProposedRefrig.Name = "cbo_ProposedRefrig"
        Me.cbo_ProposedRefrig.Size = New System.Drawing.Size(78, 21)
        Me.cbo_ProposedRefrig.TabIndex = 6
        Me.cbo_ProposedRefrig.Visible = False
        '
        'lbl_ProposedRefrig
        '
        Me.lbl_ProposedRefrig.AutoSize = True
        Me.lbl_ProposedRefrig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProposedRefrig.Location = New System.Drawing.Point(392, 27)
        Me.lbl_ProposedRefrig.Name = "lbl_ProposedRefrig"
        Me.lbl_ProposedRefrig.Size = New System.Drawing.Size(113, 13)
        Me.lbl_ProposedRefrig.TabIndex = 5
        Me.lbl_ProposedRefrig.Text = "Proposed Refrigerant?"
        Me.lbl_ProposedRefrig.Visible = False
        '
        'cbo_CurrentRefrig
        '
        Me.cbo_CurrentRefrig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_CurrentRefrig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_CurrentRefrig.FormattingEnabled = True
        Me.cbo_CurrentRefrig.Location = New System.Drawing.Point(313, 24)
        Me.cbo_CurrentRefrig.Name = "cbo_CurrentRefrig"
        Me.cbo_CurrentRefrig.Size = New System.Drawing.Size(73, 21)
        Me.cbo_CurrentRefrig.TabIndex = 4
        Me.cbo_CurrentRefrig.Visible = False
        '
        'lbl_CurrentRefrig
        '
        Me.lbl_CurrentRefrig.AutoSize = True
        Me.lbl_CurrentRefrig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CurrentRefrig.Location = New System.Drawing.Point(206, 27)
        Me.lbl_CurrentRefrig.Name = "lbl_CurrentRefrig"
        Me.lbl_CurrentRefrig.Size = New System.Drawing.Size(102, 13)
        Me.lbl_CurrentRefrig.TabIndex = 3
        Me.lbl_CurrentRefrig.Text = "Current Refrigerant?"
        Me.lbl_CurrentRefrig.Visible = False
        '
        'cbo_Refrig_YN
        '
        Me.cbo_Refrig_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Refrig_YN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_Refrig_YN.FormattingEnabled = True
        Me.cbo_Refrig_YN.Location = New System.Drawing.Point(128, 24)
        Me.cbo_Refrig_YN.Name = "cbo_Refrig_YN"
        Me.cbo_Refrig_YN.Size = New System.Drawing.Size(72, 21)
        Me.cbo_Refrig_YN.TabIndex = 2
        '
        'lbl_RefrigChange
        '
        Me.lbl_RefrigChange.AutoSize = True
        Me.lbl_RefrigChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_RefrigChange.Location = New System.Drawing.Point(13, 27)
        Me.lbl_RefrigChange.Name = "lbl_RefrigChange"
        Me.lbl_RefrigChange.Size = New System.Drawing.Size(110, 13)
        Me.lbl_RefrigChange.TabIndex = 1
        Me.lbl_RefrigChange.Text = "Change Refrigerants?"
        '
        'lbl_Opportunity1
        '
        Me.lbl_Opportunity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Opportunity1.Location = New System.Drawing.Point(7, 7)
        Me.lbl_Opportunity1.Name = "lbl_Opportunity1"
        Me.lbl_Opportunity1.Size = New System.Drawing.Size(634, 67)
        Me.lbl_Opportunity1.TabIndex = 18
        Me.lbl_Opportunity1.Text = resources.GetString("lbl_Opportunity1.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(639, 51)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'frm_SavingsMeasures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 655)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.fra_SlidingCWT)
        Me.Controls.Add(Me.fra_ReplaceChillers)
        Me.Controls.Add(Me.fra_PumpVSD)
        Me.Controls.Add(Me.fra_TowerVSD_YN)
        Me.Controls.Add(Me.fra_DecreaseCWT)
        Me.Controls.Add(Me.fra_IncreaseCHWT)
        Me.Controls.Add(Me.cmd_GoBackOutput)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Help)
        Me.Controls.Add(Me.cmd_InputNew)
        Me.Controls.Add(Me.fra_FreeCool)
        Me.Controls.Add(Me.fra_ChillerVSD)
        Me.Controls.Add(Me.fra_Refrigerant)
        Me.Controls.Add(Me.lbl_Opportunity1)
        Me.Name = "frm_SavingsMeasures"
        Me.Text = "Operating Cost Reduction Opportunities Screen"
        Me.fra_SlidingCWT.ResumeLayout(False)
        Me.fra_SlidingCWT.PerformLayout()
        Me.fra_ReplaceChillers.ResumeLayout(False)
        Me.fra_ReplaceChillers.PerformLayout()
        Me.fra_PumpVSD.ResumeLayout(False)
        Me.fra_PumpVSD.PerformLayout()
        Me.fra_TowerVSD_YN.ResumeLayout(False)
        Me.fra_TowerVSD_YN.PerformLayout()
        Me.fra_DecreaseCWT.ResumeLayout(False)
        Me.fra_DecreaseCWT.PerformLayout()
        Me.fra_IncreaseCHWT.ResumeLayout(False)
        Me.fra_IncreaseCHWT.PerformLayout()
        Me.fra_FreeCool.ResumeLayout(False)
        Me.fra_FreeCool.PerformLayout()
        Me.fra_ChillerVSD.ResumeLayout(False)
        Me.fra_ChillerVSD.PerformLayout()
        Me.fra_Refrigerant.ResumeLayout(False)
        Me.fra_Refrigerant.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fra_SlidingCWT As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_CWTFollow_2 As System.Windows.Forms.Label
    Friend WithEvents cbo_CWTFollow As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_CWTFollow As System.Windows.Forms.Label
    Friend WithEvents cbo_SlidingCWT_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_SlidingCWT_YN As System.Windows.Forms.Label
    Friend WithEvents fra_ReplaceChillers As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_ReplaceChillers_Y As System.Windows.Forms.Label
    Friend WithEvents cbo_ReplaceChillers_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ReplaceChillers_YN As System.Windows.Forms.Label
    Friend WithEvents fra_PumpVSD As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_VSDCWPump_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_VSDCWPump_YN As System.Windows.Forms.Label
    Friend WithEvents cbo_VSDCHWPump_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_VSDCHWPump_YN As System.Windows.Forms.Label
    Friend WithEvents fra_TowerVSD_YN As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_CurrentTower As System.Windows.Forms.TextBox
    Friend WithEvents cbo_ProposedTower As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_UpgradeTower_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_UpgradeTower_YN As System.Windows.Forms.Label
    Friend WithEvents lbl_ProposedTower As System.Windows.Forms.Label
    Friend WithEvents lbl_CurrentTower As System.Windows.Forms.Label
    Friend WithEvents fra_DecreaseCWT As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_CurrentCWT As System.Windows.Forms.TextBox
    Friend WithEvents cbo_ProposedCWT As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ProposedCWT_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_CurrentCWT_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_DecreaseCWT_YN As System.Windows.Forms.Label
    Friend WithEvents cbo_DecreaseCWT_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ProposedCWT As System.Windows.Forms.Label
    Friend WithEvents lbl_CurrentCWT As System.Windows.Forms.Label
    Friend WithEvents fra_IncreaseCHWT As System.Windows.Forms.GroupBox
    Friend WithEvents txt_CurrentCHWT As System.Windows.Forms.TextBox
    Friend WithEvents lbl_ProposedCHWT_2 As System.Windows.Forms.Label
    Friend WithEvents cbo_ProposedCHWT As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_IncreaseCHWT_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ProposedCHWT As System.Windows.Forms.Label
    Friend WithEvents lbl_CurrentCHWT_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_IncreaseCHWT_YN As System.Windows.Forms.Label
    Friend WithEvents lbl_CurrentCHWT As System.Windows.Forms.Label
    Friend WithEvents cmd_GoBackOutput As System.Windows.Forms.Button
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_Help As System.Windows.Forms.Button
    Friend WithEvents cmd_InputNew As System.Windows.Forms.Button
    Friend WithEvents fra_FreeCool As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_HEXTemp2 As System.Windows.Forms.Label
    Friend WithEvents cbo_HEXTemp As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_HEXTemp1 As System.Windows.Forms.Label
    Friend WithEvents cbo_HEX_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_HEX_YN As System.Windows.Forms.Label
    Friend WithEvents cbo_FreeCool_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_FC_YN As System.Windows.Forms.Label
    Friend WithEvents fra_ChillerVSD As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_CentrifugalNum As System.Windows.Forms.TextBox
    Friend WithEvents cbo_InstallVSD As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_InstallVSD As System.Windows.Forms.Label
    Friend WithEvents lbl_CentrifugalNum As System.Windows.Forms.Label
    Friend WithEvents fra_Refrigerant As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbo_ProposedRefrig As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ProposedRefrig As System.Windows.Forms.Label
    Friend WithEvents cbo_CurrentRefrig As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_CurrentRefrig As System.Windows.Forms.Label
    Friend WithEvents cbo_Refrig_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_RefrigChange As System.Windows.Forms.Label
    Friend WithEvents lbl_Opportunity1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_CurrentFollow As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
