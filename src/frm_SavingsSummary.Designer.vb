<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SavingsSummary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_SavingsSummary))
        Me.lbl_Electricity = New System.Windows.Forms.Label()
        Me.lbl_NG = New System.Windows.Forms.Label()
        Me.lbl_Cost = New System.Windows.Forms.Label()
        Me.lbl_Chiller = New System.Windows.Forms.Label()
        Me.txt_ChllerkWh = New System.Windows.Forms.TextBox()
        Me.txt_ChillerMMBtu = New System.Windows.Forms.TextBox()
        Me.txt_ChillerCost = New System.Windows.Forms.TextBox()
        Me.txt_TowerCost = New System.Windows.Forms.TextBox()
        Me.txt_TowerkWh = New System.Windows.Forms.TextBox()
        Me.txt_PumpCost = New System.Windows.Forms.TextBox()
        Me.txt_PumpkWh = New System.Windows.Forms.TextBox()
        Me.txt_TotalCost = New System.Windows.Forms.TextBox()
        Me.txt_TotalMMBtu = New System.Windows.Forms.TextBox()
        Me.txt_TotalkWh = New System.Windows.Forms.TextBox()
        Me.lbl_Tower = New System.Windows.Forms.Label()
        Me.lbl_Pump = New System.Windows.Forms.Label()
        Me.lbl_Total = New System.Windows.Forms.Label()
        Me.cmd_Hide = New System.Windows.Forms.Button()
        Me.cmd_SavingsGraphic = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Electricity
        '
        Me.lbl_Electricity.Location = New System.Drawing.Point(101, 11)
        Me.lbl_Electricity.Name = "lbl_Electricity"
        Me.lbl_Electricity.Size = New System.Drawing.Size(76, 46)
        Me.lbl_Electricity.TabIndex = 0
        Me.lbl_Electricity.Text = "Electricity Savings [kWh]"
        Me.lbl_Electricity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_NG
        '
        Me.lbl_NG.Location = New System.Drawing.Point(180, 11)
        Me.lbl_NG.Name = "lbl_NG"
        Me.lbl_NG.Size = New System.Drawing.Size(76, 46)
        Me.lbl_NG.TabIndex = 1
        Me.lbl_NG.Text = "Natural Gas Savings [MMBtu]"
        Me.lbl_NG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Cost
        '
        Me.lbl_Cost.Location = New System.Drawing.Point(265, 11)
        Me.lbl_Cost.Name = "lbl_Cost"
        Me.lbl_Cost.Size = New System.Drawing.Size(76, 46)
        Me.lbl_Cost.TabIndex = 2
        Me.lbl_Cost.Text = "Cost Savings"
        Me.lbl_Cost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Chiller
        '
        Me.lbl_Chiller.Location = New System.Drawing.Point(0, 69)
        Me.lbl_Chiller.Name = "lbl_Chiller"
        Me.lbl_Chiller.Size = New System.Drawing.Size(95, 24)
        Me.lbl_Chiller.TabIndex = 3
        Me.lbl_Chiller.Text = "Chiller Summary:"
        Me.lbl_Chiller.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_ChllerkWh
        '
        Me.txt_ChllerkWh.BackColor = System.Drawing.Color.White
        Me.txt_ChllerkWh.Location = New System.Drawing.Point(101, 66)
        Me.txt_ChllerkWh.Name = "txt_ChllerkWh"
        Me.txt_ChllerkWh.ReadOnly = True
        Me.txt_ChllerkWh.Size = New System.Drawing.Size(76, 20)
        Me.txt_ChllerkWh.TabIndex = 4
        Me.txt_ChllerkWh.TabStop = False
        Me.txt_ChllerkWh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_ChillerMMBtu
        '
        Me.txt_ChillerMMBtu.BackColor = System.Drawing.Color.White
        Me.txt_ChillerMMBtu.Location = New System.Drawing.Point(183, 66)
        Me.txt_ChillerMMBtu.Name = "txt_ChillerMMBtu"
        Me.txt_ChillerMMBtu.ReadOnly = True
        Me.txt_ChillerMMBtu.Size = New System.Drawing.Size(76, 20)
        Me.txt_ChillerMMBtu.TabIndex = 5
        Me.txt_ChillerMMBtu.TabStop = False
        Me.txt_ChillerMMBtu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_ChillerMMBtu.Visible = False
        '
        'txt_ChillerCost
        '
        Me.txt_ChillerCost.BackColor = System.Drawing.Color.White
        Me.txt_ChillerCost.Location = New System.Drawing.Point(265, 66)
        Me.txt_ChillerCost.Name = "txt_ChillerCost"
        Me.txt_ChillerCost.ReadOnly = True
        Me.txt_ChillerCost.Size = New System.Drawing.Size(76, 20)
        Me.txt_ChillerCost.TabIndex = 6
        Me.txt_ChillerCost.TabStop = False
        Me.txt_ChillerCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerCost
        '
        Me.txt_TowerCost.BackColor = System.Drawing.Color.White
        Me.txt_TowerCost.Location = New System.Drawing.Point(265, 92)
        Me.txt_TowerCost.Name = "txt_TowerCost"
        Me.txt_TowerCost.ReadOnly = True
        Me.txt_TowerCost.Size = New System.Drawing.Size(76, 20)
        Me.txt_TowerCost.TabIndex = 9
        Me.txt_TowerCost.TabStop = False
        Me.txt_TowerCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TowerkWh
        '
        Me.txt_TowerkWh.BackColor = System.Drawing.Color.White
        Me.txt_TowerkWh.Location = New System.Drawing.Point(101, 92)
        Me.txt_TowerkWh.Name = "txt_TowerkWh"
        Me.txt_TowerkWh.ReadOnly = True
        Me.txt_TowerkWh.Size = New System.Drawing.Size(76, 20)
        Me.txt_TowerkWh.TabIndex = 7
        Me.txt_TowerkWh.TabStop = False
        Me.txt_TowerkWh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_PumpCost
        '
        Me.txt_PumpCost.BackColor = System.Drawing.Color.White
        Me.txt_PumpCost.Location = New System.Drawing.Point(265, 118)
        Me.txt_PumpCost.Name = "txt_PumpCost"
        Me.txt_PumpCost.ReadOnly = True
        Me.txt_PumpCost.Size = New System.Drawing.Size(76, 20)
        Me.txt_PumpCost.TabIndex = 12
        Me.txt_PumpCost.TabStop = False
        Me.txt_PumpCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_PumpkWh
        '
        Me.txt_PumpkWh.BackColor = System.Drawing.Color.White
        Me.txt_PumpkWh.Location = New System.Drawing.Point(101, 118)
        Me.txt_PumpkWh.Name = "txt_PumpkWh"
        Me.txt_PumpkWh.ReadOnly = True
        Me.txt_PumpkWh.Size = New System.Drawing.Size(76, 20)
        Me.txt_PumpkWh.TabIndex = 10
        Me.txt_PumpkWh.TabStop = False
        Me.txt_PumpkWh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TotalCost
        '
        Me.txt_TotalCost.BackColor = System.Drawing.Color.White
        Me.txt_TotalCost.Location = New System.Drawing.Point(265, 144)
        Me.txt_TotalCost.Name = "txt_TotalCost"
        Me.txt_TotalCost.ReadOnly = True
        Me.txt_TotalCost.Size = New System.Drawing.Size(76, 20)
        Me.txt_TotalCost.TabIndex = 15
        Me.txt_TotalCost.TabStop = False
        Me.txt_TotalCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TotalMMBtu
        '
        Me.txt_TotalMMBtu.BackColor = System.Drawing.Color.White
        Me.txt_TotalMMBtu.Location = New System.Drawing.Point(183, 144)
        Me.txt_TotalMMBtu.Name = "txt_TotalMMBtu"
        Me.txt_TotalMMBtu.ReadOnly = True
        Me.txt_TotalMMBtu.Size = New System.Drawing.Size(76, 20)
        Me.txt_TotalMMBtu.TabIndex = 14
        Me.txt_TotalMMBtu.TabStop = False
        Me.txt_TotalMMBtu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_TotalMMBtu.Visible = False
        '
        'txt_TotalkWh
        '
        Me.txt_TotalkWh.BackColor = System.Drawing.Color.White
        Me.txt_TotalkWh.Location = New System.Drawing.Point(101, 144)
        Me.txt_TotalkWh.Name = "txt_TotalkWh"
        Me.txt_TotalkWh.ReadOnly = True
        Me.txt_TotalkWh.Size = New System.Drawing.Size(76, 20)
        Me.txt_TotalkWh.TabIndex = 13
        Me.txt_TotalkWh.TabStop = False
        Me.txt_TotalkWh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Tower
        '
        Me.lbl_Tower.Location = New System.Drawing.Point(0, 95)
        Me.lbl_Tower.Name = "lbl_Tower"
        Me.lbl_Tower.Size = New System.Drawing.Size(95, 24)
        Me.lbl_Tower.TabIndex = 16
        Me.lbl_Tower.Text = "Tower Summary:"
        Me.lbl_Tower.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pump
        '
        Me.lbl_Pump.Location = New System.Drawing.Point(0, 121)
        Me.lbl_Pump.Name = "lbl_Pump"
        Me.lbl_Pump.Size = New System.Drawing.Size(95, 24)
        Me.lbl_Pump.TabIndex = 17
        Me.lbl_Pump.Text = "Pump Summary:"
        Me.lbl_Pump.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Total
        '
        Me.lbl_Total.Location = New System.Drawing.Point(0, 147)
        Me.lbl_Total.Name = "lbl_Total"
        Me.lbl_Total.Size = New System.Drawing.Size(95, 24)
        Me.lbl_Total.TabIndex = 18
        Me.lbl_Total.Text = "Total:"
        Me.lbl_Total.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmd_Hide
        '
        Me.cmd_Hide.Location = New System.Drawing.Point(104, 180)
        Me.cmd_Hide.Name = "cmd_Hide"
        Me.cmd_Hide.Size = New System.Drawing.Size(73, 70)
        Me.cmd_Hide.TabIndex = 19
        Me.cmd_Hide.Text = "Hide Savings Summary Screen"
        Me.cmd_Hide.UseVisualStyleBackColor = True
        '
        'cmd_SavingsGraphic
        '
        Me.cmd_SavingsGraphic.Location = New System.Drawing.Point(186, 180)
        Me.cmd_SavingsGraphic.Name = "cmd_SavingsGraphic"
        Me.cmd_SavingsGraphic.Size = New System.Drawing.Size(73, 70)
        Me.cmd_SavingsGraphic.TabIndex = 20
        Me.cmd_SavingsGraphic.Text = "Show Savings Graphic"
        Me.cmd_SavingsGraphic.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(318, 227)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'frm_SavingsSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 262)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmd_SavingsGraphic)
        Me.Controls.Add(Me.cmd_Hide)
        Me.Controls.Add(Me.lbl_Total)
        Me.Controls.Add(Me.lbl_Pump)
        Me.Controls.Add(Me.lbl_Tower)
        Me.Controls.Add(Me.txt_TotalCost)
        Me.Controls.Add(Me.txt_TotalMMBtu)
        Me.Controls.Add(Me.txt_TotalkWh)
        Me.Controls.Add(Me.txt_PumpCost)
        Me.Controls.Add(Me.txt_PumpkWh)
        Me.Controls.Add(Me.txt_TowerCost)
        Me.Controls.Add(Me.txt_TowerkWh)
        Me.Controls.Add(Me.txt_ChillerCost)
        Me.Controls.Add(Me.txt_ChillerMMBtu)
        Me.Controls.Add(Me.txt_ChllerkWh)
        Me.Controls.Add(Me.lbl_Chiller)
        Me.Controls.Add(Me.lbl_Cost)
        Me.Controls.Add(Me.lbl_NG)
        Me.Controls.Add(Me.lbl_Electricity)
        Me.Name = "frm_SavingsSummary"
        Me.Text = "Savings Summary Screen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Electricity As System.Windows.Forms.Label
    Friend WithEvents lbl_NG As System.Windows.Forms.Label
    Friend WithEvents lbl_Cost As System.Windows.Forms.Label
    Friend WithEvents lbl_Chiller As System.Windows.Forms.Label
    Friend WithEvents txt_ChllerkWh As System.Windows.Forms.TextBox
    Friend WithEvents txt_ChillerMMBtu As System.Windows.Forms.TextBox
    Friend WithEvents txt_ChillerCost As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerCost As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerkWh As System.Windows.Forms.TextBox
    Friend WithEvents txt_PumpCost As System.Windows.Forms.TextBox
    Friend WithEvents txt_PumpkWh As System.Windows.Forms.TextBox
    Friend WithEvents txt_TotalCost As System.Windows.Forms.TextBox
    Friend WithEvents txt_TotalMMBtu As System.Windows.Forms.TextBox
    Friend WithEvents txt_TotalkWh As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Tower As System.Windows.Forms.Label
    Friend WithEvents lbl_Pump As System.Windows.Forms.Label
    Friend WithEvents lbl_Total As System.Windows.Forms.Label
    Friend WithEvents cmd_Hide As System.Windows.Forms.Button
    Friend WithEvents cmd_SavingsGraphic As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
