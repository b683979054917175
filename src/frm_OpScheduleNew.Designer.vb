<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_OpScheduleNew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_OpScheduleNew))
        Me.cmd_Exit = New System.Windows.Forms.Button
        Me.cmd_Restart = New System.Windows.Forms.Button
        Me.cmd_Output = New System.Windows.Forms.Button
        Me.fra_ScheduleInfo = New System.Windows.Forms.GroupBox
        Me.cmd_ScheduleInfo_OK = New System.Windows.Forms.Button
        Me.lbl_Chiller_YN = New System.Windows.Forms.Label
        Me.lbl_Month_YN = New System.Windows.Forms.Label
        Me.lbl_Hvac_YN = New System.Windows.Forms.Label
        Me.cbo_Chiller_YN = New System.Windows.Forms.ComboBox
        Me.cbo_Month_YN = New System.Windows.Forms.ComboBox
        Me.cbo_Hvac_YN = New System.Windows.Forms.ComboBox
        Me.fra_Monthly_Schedule = New System.Windows.Forms.GroupBox
        Me.lbl_MonthlyText = New System.Windows.Forms.Label
        Me.fra_Weekly_Schedule = New System.Windows.Forms.GroupBox
        Me.lbl_WeeklyText = New System.Windows.Forms.Label
        Me.cmd_LoadSchedule = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.fra_ScheduleInfo.SuspendLayout()
        Me.fra_Monthly_Schedule.SuspendLayout()
        Me.fra_Weekly_Schedule.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Location = New System.Drawing.Point(527, 512)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(93, 25)
        Me.cmd_Exit.TabIndex = 6
        Me.cmd_Exit.Text = "Exit Program"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_Restart
        '
        Me.cmd_Restart.Location = New System.Drawing.Point(527, 481)
        Me.cmd_Restart.Name = "cmd_Restart"
        Me.cmd_Restart.Size = New System.Drawing.Size(93, 25)
        Me.cmd_Restart.TabIndex = 5
        Me.cmd_Restart.Text = "Restart Screen"
        Me.cmd_Restart.UseVisualStyleBackColor = True
        '
        'cmd_Output
        '
        Me.cmd_Output.Location = New System.Drawing.Point(266, 481)
        Me.cmd_Output.Name = "cmd_Output"
        Me.cmd_Output.Size = New System.Drawing.Size(93, 56)
        Me.cmd_Output.TabIndex = 4
        Me.cmd_Output.Text = "Go To Output Screen"
        Me.cmd_Output.UseVisualStyleBackColor = True
        Me.cmd_Output.Visible = False
        '
        'fra_ScheduleInfo
        '
        Me.fra_ScheduleInfo.Controls.Add(Me.cmd_ScheduleInfo_OK)
        Me.fra_ScheduleInfo.Controls.Add(Me.lbl_Chiller_YN)
        Me.fra_ScheduleInfo.Controls.Add(Me.lbl_Month_YN)
        Me.fra_ScheduleInfo.Controls.Add(Me.lbl_Hvac_YN)
        Me.fra_ScheduleInfo.Controls.Add(Me.cbo_Chiller_YN)
        Me.fra_ScheduleInfo.Controls.Add(Me.cbo_Month_YN)
        Me.fra_ScheduleInfo.Controls.Add(Me.cbo_Hvac_YN)
        Me.fra_ScheduleInfo.Location = New System.Drawing.Point(114, 380)
        Me.fra_ScheduleInfo.Name = "fra_ScheduleInfo"
        Me.fra_ScheduleInfo.Size = New System.Drawing.Size(385, 95)
        Me.fra_ScheduleInfo.TabIndex = 2
        Me.fra_ScheduleInfo.TabStop = False
        Me.fra_ScheduleInfo.Text = "Loading Data"
        '
        'cmd_ScheduleInfo_OK
        '
        Me.cmd_ScheduleInfo_OK.Location = New System.Drawing.Point(322, 11)
        Me.cmd_ScheduleInfo_OK.Name = "cmd_ScheduleInfo_OK"
        Me.cmd_ScheduleInfo_OK.Size = New System.Drawing.Size(40, 75)
        Me.cmd_ScheduleInfo_OK.TabIndex = 8
        Me.cmd_ScheduleInfo_OK.Text = "OK"
        Me.cmd_ScheduleInfo_OK.UseVisualStyleBackColor = True
        Me.cmd_ScheduleInfo_OK.Visible = False
        '
        'lbl_Chiller_YN
        '
        Me.lbl_Chiller_YN.Location = New System.Drawing.Point(6, 67)
        Me.lbl_Chiller_YN.Name = "lbl_Chiller_YN"
        Me.lbl_Chiller_YN.Size = New System.Drawing.Size(230, 19)
        Me.lbl_Chiller_YN.TabIndex = 7
        Me.lbl_Chiller_YN.Text = "Does chiller loading vary from chiller to chiller?"
        Me.lbl_Chiller_YN.Visible = False
        '
        'lbl_Month_YN
        '
        Me.lbl_Month_YN.Location = New System.Drawing.Point(6, 40)
        Me.lbl_Month_YN.Name = "lbl_Month_YN"
        Me.lbl_Month_YN.Size = New System.Drawing.Size(230, 19)
        Me.lbl_Month_YN.TabIndex = 6
        Me.lbl_Month_YN.Text = "Does chiller loading vary from month to month?"
        Me.lbl_Month_YN.Visible = False
        '
        'lbl_Hvac_YN
        '
        Me.lbl_Hvac_YN.Location = New System.Drawing.Point(6, 14)
        Me.lbl_Hvac_YN.Name = "lbl_Hvac_YN"
        Me.lbl_Hvac_YN.Size = New System.Drawing.Size(230, 28)
        Me.lbl_Hvac_YN.TabIndex = 5
        Me.lbl_Hvac_YN.Text = "Does the chilled water system load vary according to the ARI 550/590 schedule?"
        '
        'cbo_Chiller_YN
        '
        Me.cbo_Chiller_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Chiller_YN.FormattingEnabled = True
        Me.cbo_Chiller_YN.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbo_Chiller_YN.Location = New System.Drawing.Point(242, 65)
        Me.cbo_Chiller_YN.Name = "cbo_Chiller_YN"
        Me.cbo_Chiller_YN.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Chiller_YN.TabIndex = 4
        Me.cbo_Chiller_YN.Visible = False
        '
        'cbo_Month_YN
        '
        Me.cbo_Month_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Month_YN.FormattingEnabled = True
        Me.cbo_Month_YN.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbo_Month_YN.Location = New System.Drawing.Point(242, 38)
        Me.cbo_Month_YN.Name = "cbo_Month_YN"
        Me.cbo_Month_YN.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Month_YN.TabIndex = 3
        Me.cbo_Month_YN.Visible = False
        '
        'cbo_Hvac_YN
        '
        Me.cbo_Hvac_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Hvac_YN.FormattingEnabled = True
        Me.cbo_Hvac_YN.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbo_Hvac_YN.Location = New System.Drawing.Point(242, 11)
        Me.cbo_Hvac_YN.Name = "cbo_Hvac_YN"
        Me.cbo_Hvac_YN.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Hvac_YN.TabIndex = 2
        '
        'fra_Monthly_Schedule
        '
        Me.fra_Monthly_Schedule.Controls.Add(Me.lbl_MonthlyText)
        Me.fra_Monthly_Schedule.Location = New System.Drawing.Point(330, 12)
        Me.fra_Monthly_Schedule.Name = "fra_Monthly_Schedule"
        Me.fra_Monthly_Schedule.Size = New System.Drawing.Size(290, 360)
        Me.fra_Monthly_Schedule.TabIndex = 1
        Me.fra_Monthly_Schedule.TabStop = False
        Me.fra_Monthly_Schedule.Text = "Monthly Operating Schedule"
        '
        'lbl_MonthlyText
        '
        Me.lbl_MonthlyText.Location = New System.Drawing.Point(10, 149)
        Me.lbl_MonthlyText.Name = "lbl_MonthlyText"
        Me.lbl_MonthlyText.Size = New System.Drawing.Size(274, 73)
        Me.lbl_MonthlyText.TabIndex = 9
        Me.lbl_MonthlyText.Text = "The typical weekly hours of operation are assumed to remain the same."
        Me.lbl_MonthlyText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fra_Weekly_Schedule
        '
        Me.fra_Weekly_Schedule.Controls.Add(Me.lbl_WeeklyText)
        Me.fra_Weekly_Schedule.Location = New System.Drawing.Point(12, 12)
        Me.fra_Weekly_Schedule.Name = "fra_Weekly_Schedule"
        Me.fra_Weekly_Schedule.Size = New System.Drawing.Size(290, 360)
        Me.fra_Weekly_Schedule.TabIndex = 0
        Me.fra_Weekly_Schedule.TabStop = False
        Me.fra_Weekly_Schedule.Text = "Weekly Operating Schedule"
        '
        'lbl_WeeklyText
        '
        Me.lbl_WeeklyText.Location = New System.Drawing.Point(6, 149)
        Me.lbl_WeeklyText.Name = "lbl_WeeklyText"
        Me.lbl_WeeklyText.Size = New System.Drawing.Size(274, 73)
        Me.lbl_WeeklyText.TabIndex = 0
        Me.lbl_WeeklyText.Text = "The typical weekly hours of operation are assumed to remain the same."
        Me.lbl_WeeklyText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_LoadSchedule
        '
        Me.cmd_LoadSchedule.Location = New System.Drawing.Point(161, 481)
        Me.cmd_LoadSchedule.Name = "cmd_LoadSchedule"
        Me.cmd_LoadSchedule.Size = New System.Drawing.Size(99, 56)
        Me.cmd_LoadSchedule.TabIndex = 3
        Me.cmd_LoadSchedule.Text = "Go to New Load Schedule Screen"
        Me.cmd_LoadSchedule.UseVisualStyleBackColor = True
        Me.cmd_LoadSchedule.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 514)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'frm_OpScheduleNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 546)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmd_LoadSchedule)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Restart)
        Me.Controls.Add(Me.cmd_Output)
        Me.Controls.Add(Me.fra_ScheduleInfo)
        Me.Controls.Add(Me.fra_Monthly_Schedule)
        Me.Controls.Add(Me.fra_Weekly_Schedule)
        Me.Name = "frm_OpScheduleNew"
        Me.Text = "New Operating Schedule Screen"
        Me.fra_ScheduleInfo.ResumeLayout(False)
        Me.fra_Monthly_Schedule.ResumeLayout(False)
        Me.fra_Weekly_Schedule.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_Restart As System.Windows.Forms.Button
    Friend WithEvents cmd_Output As System.Windows.Forms.Button
    Friend WithEvents fra_ScheduleInfo As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_ScheduleInfo_OK As System.Windows.Forms.Button
    Friend WithEvents lbl_Chiller_YN As System.Windows.Forms.Label
    Friend WithEvents lbl_Month_YN As System.Windows.Forms.Label
    Friend WithEvents lbl_Hvac_YN As System.Windows.Forms.Label
    Friend WithEvents cbo_Chiller_YN As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Month_YN As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Hvac_YN As System.Windows.Forms.ComboBox
    Friend WithEvents fra_Monthly_Schedule As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthlyText As System.Windows.Forms.Label
    Friend WithEvents fra_Weekly_Schedule As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_WeeklyText As System.Windows.Forms.Label
    Friend WithEvents cmd_LoadSchedule As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
