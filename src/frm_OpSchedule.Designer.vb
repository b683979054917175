<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_OpSchedule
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_OpSchedule))
        Me.fra_Weekly_Schedule = New System.Windows.Forms.GroupBox()
        Me.frm_Day6 = New System.Windows.Forms.GroupBox()
        Me.txt_to6 = New System.Windows.Forms.Label()
        Me.cbo_Start6 = New System.Windows.Forms.ComboBox()
        Me.cbo_Finish6 = New System.Windows.Forms.ComboBox()
        Me.frm_Day3 = New System.Windows.Forms.GroupBox()
        Me.txt_to3 = New System.Windows.Forms.Label()
        Me.cbo_Start3 = New System.Windows.Forms.ComboBox()
        Me.cbo_Finish3 = New System.Windows.Forms.ComboBox()
        Me.frm_Day4 = New System.Windows.Forms.GroupBox()
        Me.txt_to4 = New System.Windows.Forms.Label()
        Me.cbo_Start4 = New System.Windows.Forms.ComboBox()
        Me.cbo_Finish4 = New System.Windows.Forms.ComboBox()
        Me.frm_Day5 = New System.Windows.Forms.GroupBox()
        Me.txt_to5 = New System.Windows.Forms.Label()
        Me.cbo_Start5 = New System.Windows.Forms.ComboBox()
        Me.cbo_Finish5 = New System.Windows.Forms.ComboBox()
        Me.frm_Day1 = New System.Windows.Forms.GroupBox()
        Me.txt_to1 = New System.Windows.Forms.Label()
        Me.cbo_Start1 = New System.Windows.Forms.ComboBox()
        Me.cbo_Finish1 = New System.Windows.Forms.ComboBox()
        Me.frm_Day2 = New System.Windows.Forms.GroupBox()
        Me.txt_to2 = New System.Windows.Forms.Label()
        Me.cbo_Start2 = New System.Windows.Forms.ComboBox()
        Me.cbo_Finish2 = New System.Windows.Forms.ComboBox()
        Me.frm_Day0 = New System.Windows.Forms.GroupBox()
        Me.txt_to0 = New System.Windows.Forms.Label()
        Me.cbo_Start0 = New System.Windows.Forms.ComboBox()
        Me.cbo_Finish0 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fra_Monthly_Schedule = New System.Windows.Forms.GroupBox()
        Me.frm_Month11 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours11 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours11 = New System.Windows.Forms.ComboBox()
        Me.frm_Month10 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours10 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours10 = New System.Windows.Forms.ComboBox()
        Me.frm_Month5 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours5 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours5 = New System.Windows.Forms.ComboBox()
        Me.frm_Month9 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours9 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours9 = New System.Windows.Forms.ComboBox()
        Me.frm_Month4 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours4 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours4 = New System.Windows.Forms.ComboBox()
        Me.frm_Month8 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours8 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours8 = New System.Windows.Forms.ComboBox()
        Me.frm_Month3 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours3 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours3 = New System.Windows.Forms.ComboBox()
        Me.frm_Month7 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours7 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours7 = New System.Windows.Forms.ComboBox()
        Me.frm_Month2 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours2 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours2 = New System.Windows.Forms.ComboBox()
        Me.frm_Month6 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours6 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours6 = New System.Windows.Forms.ComboBox()
        Me.frm_Month1 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours1 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours1 = New System.Windows.Forms.ComboBox()
        Me.frm_Month0 = New System.Windows.Forms.GroupBox()
        Me.lbl_MonthHours0 = New System.Windows.Forms.Label()
        Me.cbo_MonthHours0 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fra_ScheduleInfo = New System.Windows.Forms.GroupBox()
        Me.cmd_ScheduleInfo_OK = New System.Windows.Forms.Button()
        Me.lbl_Chiller_YN = New System.Windows.Forms.Label()
        Me.lbl_Month_YN = New System.Windows.Forms.Label()
        Me.lbl_Hvac_YN = New System.Windows.Forms.Label()
        Me.cbo_Chiller_YN = New System.Windows.Forms.ComboBox()
        Me.cbo_Month_YN = New System.Windows.Forms.ComboBox()
        Me.cbo_Hvac_YN = New System.Windows.Forms.ComboBox()
        Me.cmd_Weekly1 = New System.Windows.Forms.Button()
        Me.cmd_Weekly2 = New System.Windows.Forms.Button()
        Me.cmd_Test = New System.Windows.Forms.Button()
        Me.cmd_Output = New System.Windows.Forms.Button()
        Me.cmd_Monthly1 = New System.Windows.Forms.Button()
        Me.cmd_Restart = New System.Windows.Forms.Button()
        Me.cmd_Exit = New System.Windows.Forms.Button()
        Me.cmd_LoadSchedule = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fra_Weekly_Schedule.SuspendLayout()
        Me.frm_Day6.SuspendLayout()
        Me.frm_Day3.SuspendLayout()
        Me.frm_Day4.SuspendLayout()
        Me.frm_Day5.SuspendLayout()
        Me.frm_Day1.SuspendLayout()
        Me.frm_Day2.SuspendLayout()
        Me.frm_Day0.SuspendLayout()
        Me.fra_Monthly_Schedule.SuspendLayout()
        Me.frm_Month11.SuspendLayout()
        Me.frm_Month10.SuspendLayout()
        Me.frm_Month5.SuspendLayout()
        Me.frm_Month9.SuspendLayout()
        Me.frm_Month4.SuspendLayout()
        Me.frm_Month8.SuspendLayout()
        Me.frm_Month3.SuspendLayout()
        Me.frm_Month7.SuspendLayout()
        Me.frm_Month2.SuspendLayout()
        Me.frm_Month6.SuspendLayout()
        Me.frm_Month1.SuspendLayout()
        Me.frm_Month0.SuspendLayout()
        Me.fra_ScheduleInfo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fra_Weekly_Schedule
        '
        Me.fra_Weekly_Schedule.Controls.Add(Me.frm_Day6)
        Me.fra_Weekly_Schedule.Controls.Add(Me.frm_Day3)
        Me.fra_Weekly_Schedule.Controls.Add(Me.frm_Day4)
        Me.fra_Weekly_Schedule.Controls.Add(Me.frm_Day5)
        Me.fra_Weekly_Schedule.Controls.Add(Me.frm_Day1)
        Me.fra_Weekly_Schedule.Controls.Add(Me.frm_Day2)
        Me.fra_Weekly_Schedule.Controls.Add(Me.frm_Day0)
        Me.fra_Weekly_Schedule.Controls.Add(Me.Label2)
        Me.fra_Weekly_Schedule.Controls.Add(Me.Label1)
        Me.fra_Weekly_Schedule.Location = New System.Drawing.Point(8, 16)
        Me.fra_Weekly_Schedule.Name = "fra_Weekly_Schedule"
        Me.fra_Weekly_Schedule.Size = New System.Drawing.Size(290, 360)
        Me.fra_Weekly_Schedule.TabIndex = 0
        Me.fra_Weekly_Schedule.TabStop = False
        Me.fra_Weekly_Schedule.Text = "Weekly Operating Schedule"
        '
        'frm_Day6
        '
        Me.frm_Day6.Controls.Add(Me.txt_to6)
        Me.frm_Day6.Controls.Add(Me.cbo_Start6)
        Me.frm_Day6.Controls.Add(Me.cbo_Finish6)
        Me.frm_Day6.Location = New System.Drawing.Point(13, 310)
        Me.frm_Day6.Name = "frm_Day6"
        Me.frm_Day6.Size = New System.Drawing.Size(266, 35)
        Me.frm_Day6.TabIndex = 8
        Me.frm_Day6.TabStop = False
        Me.frm_Day6.Text = "Saturday"
        '
        'txt_to6
        '
        Me.txt_to6.AutoSize = True
        Me.txt_to6.Location = New System.Drawing.Point(172, 14)
        Me.txt_to6.Name = "txt_to6"
        Me.txt_to6.Size = New System.Drawing.Size(20, 13)
        Me.txt_to6.TabIndex = 2
        Me.txt_to6.Text = "To"
        Me.txt_to6.Visible = False
        '
        'cbo_Start6
        '
        Me.cbo_Start6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Start6.FormattingEnabled = True
        Me.cbo_Start6.Location = New System.Drawing.Point(103, 10)
        Me.cbo_Start6.Name = "cbo_Start6"
        Me.cbo_Start6.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Start6.TabIndex = 0
        Me.cbo_Start6.Visible = False
        '
        'cbo_Finish6
        '
        Me.cbo_Finish6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Finish6.FormattingEnabled = True
        Me.cbo_Finish6.Location = New System.Drawing.Point(200, 10)
        Me.cbo_Finish6.Name = "cbo_Finish6"
        Me.cbo_Finish6.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Finish6.TabIndex = 1
        Me.cbo_Finish6.Visible = False
        '
        'frm_Day3
        '
        Me.frm_Day3.Controls.Add(Me.txt_to3)
        Me.frm_Day3.Controls.Add(Me.cbo_Start3)
        Me.frm_Day3.Controls.Add(Me.cbo_Finish3)
        Me.frm_Day3.Location = New System.Drawing.Point(13, 201)
        Me.frm_Day3.Name = "frm_Day3"
        Me.frm_Day3.Size = New System.Drawing.Size(266, 35)
        Me.frm_Day3.TabIndex = 5
        Me.frm_Day3.TabStop = False
        Me.frm_Day3.Text = "Wednesday"
        '
        'txt_to3
        '
        Me.txt_to3.AutoSize = True
        Me.txt_to3.Location = New System.Drawing.Point(172, 14)
        Me.txt_to3.Name = "txt_to3"
        Me.txt_to3.Size = New System.Drawing.Size(20, 13)
        Me.txt_to3.TabIndex = 2
        Me.txt_to3.Text = "To"
        Me.txt_to3.Visible = False
        '
        'cbo_Start3
        '
        Me.cbo_Start3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Start3.FormattingEnabled = True
        Me.cbo_Start3.Location = New System.Drawing.Point(103, 10)
        Me.cbo_Start3.Name = "cbo_Start3"
        Me.cbo_Start3.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Start3.TabIndex = 0
        Me.cbo_Start3.Visible = False
        '
        'cbo_Finish3
        '
        Me.cbo_Finish3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Finish3.FormattingEnabled = True
        Me.cbo_Finish3.Location = New System.Drawing.Point(200, 10)
        Me.cbo_Finish3.Name = "cbo_Finish3"
        Me.cbo_Finish3.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Finish3.TabIndex = 1
        Me.cbo_Finish3.Visible = False
        '
        'frm_Day4
        '
        Me.frm_Day4.Controls.Add(Me.txt_to4)
        Me.frm_Day4.Controls.Add(Me.cbo_Start4)
        Me.frm_Day4.Controls.Add(Me.cbo_Finish4)
        Me.frm_Day4.Location = New System.Drawing.Point(13, 238)
        Me.frm_Day4.Name = "frm_Day4"
        Me.frm_Day4.Size = New System.Drawing.Size(266, 35)
        Me.frm_Day4.TabIndex = 6
        Me.frm_Day4.TabStop = False
        Me.frm_Day4.Text = "Thursday"
        '
        'txt_to4
        '
        Me.txt_to4.AutoSize = True
        Me.txt_to4.Location = New System.Drawing.Point(172, 14)
        Me.txt_to4.Name = "txt_to4"
        Me.txt_to4.Size = New System.Drawing.Size(20, 13)
        Me.txt_to4.TabIndex = 2
        Me.txt_to4.Text = "To"
        Me.txt_to4.Visible = False
        '
        'cbo_Start4
        '
        Me.cbo_Start4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Start4.FormattingEnabled = True
        Me.cbo_Start4.Location = New System.Drawing.Point(103, 10)
        Me.cbo_Start4.Name = "cbo_Start4"
        Me.cbo_Start4.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Start4.TabIndex = 0
        Me.cbo_Start4.Visible = False
        '
        'cbo_Finish4
        '
        Me.cbo_Finish4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Finish4.FormattingEnabled = True
        Me.cbo_Finish4.Location = New System.Drawing.Point(200, 10)
        Me.cbo_Finish4.Name = "cbo_Finish4"
        Me.cbo_Finish4.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Finish4.TabIndex = 1
        Me.cbo_Finish4.Visible = False
        '
        'frm_Day5
        '
        Me.frm_Day5.Controls.Add(Me.txt_to5)
        Me.frm_Day5.Controls.Add(Me.cbo_Start5)
        Me.frm_Day5.Controls.Add(Me.cbo_Finish5)
        Me.frm_Day5.Location = New System.Drawing.Point(13, 274)
        Me.frm_Day5.Name = "frm_Day5"
        Me.frm_Day5.Size = New System.Drawing.Size(266, 35)
        Me.frm_Day5.TabIndex = 7
        Me.frm_Day5.TabStop = False
        Me.frm_Day5.Text = "Friday"
        '
        'txt_to5
        '
        Me.txt_to5.AutoSize = True
        Me.txt_to5.Location = New System.Drawing.Point(172, 14)
        Me.txt_to5.Name = "txt_to5"
        Me.txt_to5.Size = New System.Drawing.Size(20, 13)
        Me.txt_to5.TabIndex = 2
        Me.txt_to5.Text = "To"
        Me.txt_to5.Visible = False
        '
        'cbo_Start5
        '
        Me.cbo_Start5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Start5.FormattingEnabled = True
        Me.cbo_Start5.Location = New System.Drawing.Point(103, 10)
        Me.cbo_Start5.Name = "cbo_Start5"
        Me.cbo_Start5.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Start5.TabIndex = 0
        Me.cbo_Start5.Visible = False
        '
        'cbo_Finish5
        '
        Me.cbo_Finish5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Finish5.FormattingEnabled = True
        Me.cbo_Finish5.Location = New System.Drawing.Point(200, 10)
        Me.cbo_Finish5.Name = "cbo_Finish5"
        Me.cbo_Finish5.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Finish5.TabIndex = 1
        Me.cbo_Finish5.Visible = False
        '
        'frm_Day1
        '
        Me.frm_Day1.Controls.Add(Me.txt_to1)
        Me.frm_Day1.Controls.Add(Me.cbo_Start1)
        Me.frm_Day1.Controls.Add(Me.cbo_Finish1)
        Me.frm_Day1.Location = New System.Drawing.Point(13, 129)
        Me.frm_Day1.Name = "frm_Day1"
        Me.frm_Day1.Size = New System.Drawing.Size(266, 35)
        Me.frm_Day1.TabIndex = 3
        Me.frm_Day1.TabStop = False
        Me.frm_Day1.Text = "Monday"
        '
        'txt_to1
        '
        Me.txt_to1.AutoSize = True
        Me.txt_to1.Location = New System.Drawing.Point(172, 14)
        Me.txt_to1.Name = "txt_to1"
        Me.txt_to1.Size = New System.Drawing.Size(20, 13)
        Me.txt_to1.TabIndex = 2
        Me.txt_to1.Text = "To"
        Me.txt_to1.Visible = False
        '
        'cbo_Start1
        '
        Me.cbo_Start1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Start1.FormattingEnabled = True
        Me.cbo_Start1.Location = New System.Drawing.Point(103, 10)
        Me.cbo_Start1.Name = "cbo_Start1"
        Me.cbo_Start1.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Start1.TabIndex = 0
        Me.cbo_Start1.Visible = False
        '
        'cbo_Finish1
        '
        Me.cbo_Finish1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Finish1.FormattingEnabled = True
        Me.cbo_Finish1.Location = New System.Drawing.Point(200, 10)
        Me.cbo_Finish1.Name = "cbo_Finish1"
        Me.cbo_Finish1.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Finish1.TabIndex = 1
        Me.cbo_Finish1.Visible = False
        '
        'frm_Day2
        '
        Me.frm_Day2.Controls.Add(Me.txt_to2)
        Me.frm_Day2.Controls.Add(Me.cbo_Start2)
        Me.frm_Day2.Controls.Add(Me.cbo_Finish2)
        Me.frm_Day2.Location = New System.Drawing.Point(13, 165)
        Me.frm_Day2.Name = "frm_Day2"
        Me.frm_Day2.Size = New System.Drawing.Size(266, 35)
        Me.frm_Day2.TabIndex = 4
        Me.frm_Day2.TabStop = False
        Me.frm_Day2.Text = "Tuesday"
        '
        'txt_to2
        '
        Me.txt_to2.AutoSize = True
        Me.txt_to2.Location = New System.Drawing.Point(172, 14)
        Me.txt_to2.Name = "txt_to2"
        Me.txt_to2.Size = New System.Drawing.Size(20, 13)
        Me.txt_to2.TabIndex = 2
        Me.txt_to2.Text = "To"
        Me.txt_to2.Visible = False
        '
        'cbo_Start2
        '
        Me.cbo_Start2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Start2.FormattingEnabled = True
        Me.cbo_Start2.Location = New System.Drawing.Point(103, 10)
        Me.cbo_Start2.Name = "cbo_Start2"
        Me.cbo_Start2.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Start2.TabIndex = 0
        Me.cbo_Start2.Visible = False
        '
        'cbo_Finish2
        '
        Me.cbo_Finish2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Finish2.FormattingEnabled = True
        Me.cbo_Finish2.Location = New System.Drawing.Point(200, 10)
        Me.cbo_Finish2.Name = "cbo_Finish2"
        Me.cbo_Finish2.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Finish2.TabIndex = 1
        Me.cbo_Finish2.Visible = False
        '
        'frm_Day0
        '
        Me.frm_Day0.Controls.Add(Me.txt_to0)
        Me.frm_Day0.Controls.Add(Me.cbo_Start0)
        Me.frm_Day0.Controls.Add(Me.cbo_Finish0)
        Me.frm_Day0.Location = New System.Drawing.Point(13, 92)
        Me.frm_Day0.Name = "frm_Day0"
        Me.frm_Day0.Size = New System.Drawing.Size(266, 35)
        Me.frm_Day0.TabIndex = 2
        Me.frm_Day0.TabStop = False
        Me.frm_Day0.Text = "Sunday"
        '
        'txt_to0
        '
        Me.txt_to0.AutoSize = True
        Me.txt_to0.Location = New System.Drawing.Point(172, 14)
        Me.txt_to0.Name = "txt_to0"
        Me.txt_to0.Size = New System.Drawing.Size(20, 13)
        Me.txt_to0.TabIndex = 2
        Me.txt_to0.Text = "To"
        '
        'cbo_Start0
        '
        Me.cbo_Start0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Start0.FormatString = "0000"
        Me.cbo_Start0.FormattingEnabled = True
        Me.cbo_Start0.Location = New System.Drawing.Point(103, 10)
        Me.cbo_Start0.Name = "cbo_Start0"
        Me.cbo_Start0.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Start0.TabIndex = 0
        '
        'cbo_Finish0
        '
        Me.cbo_Finish0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Finish0.FormattingEnabled = True
        Me.cbo_Finish0.Location = New System.Drawing.Point(200, 10)
        Me.cbo_Finish0.Name = "cbo_Finish0"
        Me.cbo_Finish0.Size = New System.Drawing.Size(60, 21)
        Me.cbo_Finish0.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(13, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(266, 36)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "If system is ON all day, start: 0000; finish: 2400              If system is " & _
            " OFF all day, set values equal."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 47)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please input the typical weekly operating hours for the chiller.  This informati" & _
            "on is used to exclude weather data for non-operating hours."
        '
        'fra_Monthly_Schedule
        '
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month11)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month10)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month5)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month9)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month4)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month8)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month3)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month7)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month2)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month6)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month1)
        Me.fra_Monthly_Schedule.Controls.Add(Me.frm_Month0)
        Me.fra_Monthly_Schedule.Controls.Add(Me.Label11)
        Me.fra_Monthly_Schedule.Location = New System.Drawing.Point(326, 16)
        Me.fra_Monthly_Schedule.Name = "fra_Monthly_Schedule"
        Me.fra_Monthly_Schedule.Size = New System.Drawing.Size(290, 360)
        Me.fra_Monthly_Schedule.TabIndex = 1
        Me.fra_Monthly_Schedule.TabStop = False
        Me.fra_Monthly_Schedule.Text = "Monthly Operating Schedule"
        Me.fra_Monthly_Schedule.Visible = False
        '
        'frm_Month11
        '
        Me.frm_Month11.Controls.Add(Me.lbl_MonthHours11)
        Me.frm_Month11.Controls.Add(Me.cbo_MonthHours11)
        Me.frm_Month11.Location = New System.Drawing.Point(151, 292)
        Me.frm_Month11.Name = "frm_Month11"
        Me.frm_Month11.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month11.TabIndex = 11
        Me.frm_Month11.TabStop = False
        Me.frm_Month11.Text = "December"
        '
        'lbl_MonthHours11
        '
        Me.lbl_MonthHours11.AutoSize = True
        Me.lbl_MonthHours11.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours11.Name = "lbl_MonthHours11"
        Me.lbl_MonthHours11.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours11.TabIndex = 2
        Me.lbl_MonthHours11.Text = "hours"
        '
        'cbo_MonthHours11
        '
        Me.cbo_MonthHours11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours11.FormattingEnabled = True
        Me.cbo_MonthHours11.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours11.Name = "cbo_MonthHours11"
        Me.cbo_MonthHours11.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours11.TabIndex = 0
        Me.cbo_MonthHours11.Visible = False
        '
        'frm_Month10
        '
        Me.frm_Month10.Controls.Add(Me.lbl_MonthHours10)
        Me.frm_Month10.Controls.Add(Me.cbo_MonthHours10)
        Me.frm_Month10.Location = New System.Drawing.Point(151, 252)
        Me.frm_Month10.Name = "frm_Month10"
        Me.frm_Month10.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month10.TabIndex = 10
        Me.frm_Month10.TabStop = False
        Me.frm_Month10.Text = "November"
        '
        'lbl_MonthHours10
        '
        Me.lbl_MonthHours10.AutoSize = True
        Me.lbl_MonthHours10.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours10.Name = "lbl_MonthHours10"
        Me.lbl_MonthHours10.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours10.TabIndex = 2
        Me.lbl_MonthHours10.Text = "hours"
        '
        'cbo_MonthHours10
        '
        Me.cbo_MonthHours10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours10.FormattingEnabled = True
        Me.cbo_MonthHours10.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours10.Name = "cbo_MonthHours10"
        Me.cbo_MonthHours10.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours10.TabIndex = 0
        Me.cbo_MonthHours10.Visible = False
        '
        'frm_Month5
        '
        Me.frm_Month5.Controls.Add(Me.lbl_MonthHours5)
        Me.frm_Month5.Controls.Add(Me.cbo_MonthHours5)
        Me.frm_Month5.Location = New System.Drawing.Point(6, 292)
        Me.frm_Month5.Name = "frm_Month5"
        Me.frm_Month5.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month5.TabIndex = 5
        Me.frm_Month5.TabStop = False
        Me.frm_Month5.Text = "June"
        '
        'lbl_MonthHours5
        '
        Me.lbl_MonthHours5.AutoSize = True
        Me.lbl_MonthHours5.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours5.Name = "lbl_MonthHours5"
        Me.lbl_MonthHours5.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours5.TabIndex = 2
        Me.lbl_MonthHours5.Text = "hours"
        '
        'cbo_MonthHours5
        '
        Me.cbo_MonthHours5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours5.FormattingEnabled = True
        Me.cbo_MonthHours5.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours5.Name = "cbo_MonthHours5"
        Me.cbo_MonthHours5.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours5.TabIndex = 0
        Me.cbo_MonthHours5.Visible = False
        '
        'frm_Month9
        '
        Me.frm_Month9.Controls.Add(Me.lbl_MonthHours9)
        Me.frm_Month9.Controls.Add(Me.cbo_MonthHours9)
        Me.frm_Month9.Location = New System.Drawing.Point(151, 212)
        Me.frm_Month9.Name = "frm_Month9"
        Me.frm_Month9.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month9.TabIndex = 9
        Me.frm_Month9.TabStop = False
        Me.frm_Month9.Text = "October"
        '
        'lbl_MonthHours9
        '
        Me.lbl_MonthHours9.AutoSize = True
        Me.lbl_MonthHours9.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours9.Name = "lbl_MonthHours9"
        Me.lbl_MonthHours9.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours9.TabIndex = 2
        Me.lbl_MonthHours9.Text = "hours"
        '
        'cbo_MonthHours9
        '
        Me.cbo_MonthHours9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours9.FormattingEnabled = True
        Me.cbo_MonthHours9.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours9.Name = "cbo_MonthHours9"
        Me.cbo_MonthHours9.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours9.TabIndex = 0
        Me.cbo_MonthHours9.Visible = False
        '
        'frm_Month4
        '
        Me.frm_Month4.Controls.Add(Me.lbl_MonthHours4)
        Me.frm_Month4.Controls.Add(Me.cbo_MonthHours4)
        Me.frm_Month4.Location = New System.Drawing.Point(6, 252)
        Me.frm_Month4.Name = "frm_Month4"
        Me.frm_Month4.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month4.TabIndex = 4
        Me.frm_Month4.TabStop = False
        Me.frm_Month4.Text = "May"
        '
        'lbl_MonthHours4
        '
        Me.lbl_MonthHours4.AutoSize = True
        Me.lbl_MonthHours4.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours4.Name = "lbl_MonthHours4"
        Me.lbl_MonthHours4.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours4.TabIndex = 2
        Me.lbl_MonthHours4.Text = "hours"
        '
        'cbo_MonthHours4
        '
        Me.cbo_MonthHours4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours4.FormattingEnabled = True
        Me.cbo_MonthHours4.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours4.Name = "cbo_MonthHours4"
        Me.cbo_MonthHours4.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours4.TabIndex = 0
        Me.cbo_MonthHours4.Visible = False
        '
        'frm_Month8
        '
        Me.frm_Month8.Controls.Add(Me.lbl_MonthHours8)
        Me.frm_Month8.Controls.Add(Me.cbo_MonthHours8)
        Me.frm_Month8.Location = New System.Drawing.Point(151, 172)
        Me.frm_Month8.Name = "frm_Month8"
        Me.frm_Month8.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month8.TabIndex = 8
        Me.frm_Month8.TabStop = False
        Me.frm_Month8.Text = "September"
        '
        'lbl_MonthHours8
        '
        Me.lbl_MonthHours8.AutoSize = True
        Me.lbl_MonthHours8.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours8.Name = "lbl_MonthHours8"
        Me.lbl_MonthHours8.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours8.TabIndex = 2
        Me.lbl_MonthHours8.Text = "hours"
        '
        'cbo_MonthHours8
        '
        Me.cbo_MonthHours8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours8.FormattingEnabled = True
        Me.cbo_MonthHours8.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours8.Name = "cbo_MonthHours8"
        Me.cbo_MonthHours8.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours8.TabIndex = 0
        Me.cbo_MonthHours8.Visible = False
        '
        'frm_Month3
        '
        Me.frm_Month3.Controls.Add(Me.lbl_MonthHours3)
        Me.frm_Month3.Controls.Add(Me.cbo_MonthHours3)
        Me.frm_Month3.Location = New System.Drawing.Point(6, 212)
        Me.frm_Month3.Name = "frm_Month3"
        Me.frm_Month3.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month3.TabIndex = 3
        Me.frm_Month3.TabStop = False
        Me.frm_Month3.Text = "April"
        '
        'lbl_MonthHours3
        '
        Me.lbl_MonthHours3.AutoSize = True
        Me.lbl_MonthHours3.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours3.Name = "lbl_MonthHours3"
        Me.lbl_MonthHours3.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours3.TabIndex = 2
        Me.lbl_MonthHours3.Text = "hours"
        '
        'cbo_MonthHours3
        '
        Me.cbo_MonthHours3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours3.FormattingEnabled = True
        Me.cbo_MonthHours3.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours3.Name = "cbo_MonthHours3"
        Me.cbo_MonthHours3.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours3.TabIndex = 0
        Me.cbo_MonthHours3.Visible = False
        '
        'frm_Month7
        '
        Me.frm_Month7.Controls.Add(Me.lbl_MonthHours7)
        Me.frm_Month7.Controls.Add(Me.cbo_MonthHours7)
        Me.frm_Month7.Location = New System.Drawing.Point(151, 132)
        Me.frm_Month7.Name = "frm_Month7"
        Me.frm_Month7.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month7.TabIndex = 7
        Me.frm_Month7.TabStop = False
        Me.frm_Month7.Text = "August"
        '
        'lbl_MonthHours7
        '
        Me.lbl_MonthHours7.AutoSize = True
        Me.lbl_MonthHours7.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours7.Name = "lbl_MonthHours7"
        Me.lbl_MonthHours7.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours7.TabIndex = 2
        Me.lbl_MonthHours7.Text = "hours"
        '
        'cbo_MonthHours7
        '
        Me.cbo_MonthHours7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours7.FormattingEnabled = True
        Me.cbo_MonthHours7.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours7.Name = "cbo_MonthHours7"
        Me.cbo_MonthHours7.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours7.TabIndex = 0
        Me.cbo_MonthHours7.Visible = False
        '
        'frm_Month2
        '
        Me.frm_Month2.Controls.Add(Me.lbl_MonthHours2)
        Me.frm_Month2.Controls.Add(Me.cbo_MonthHours2)
        Me.frm_Month2.Location = New System.Drawing.Point(6, 172)
        Me.frm_Month2.Name = "frm_Month2"
        Me.frm_Month2.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month2.TabIndex = 2
        Me.frm_Month2.TabStop = False
        Me.frm_Month2.Text = "March"
        '
        'lbl_MonthHours2
        '
        Me.lbl_MonthHours2.AutoSize = True
        Me.lbl_MonthHours2.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours2.Name = "lbl_MonthHours2"
        Me.lbl_MonthHours2.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours2.TabIndex = 2
        Me.lbl_MonthHours2.Text = "hours"
        '
        'cbo_MonthHours2
        '
        Me.cbo_MonthHours2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours2.FormattingEnabled = True
        Me.cbo_MonthHours2.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours2.Name = "cbo_MonthHours2"
        Me.cbo_MonthHours2.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours2.TabIndex = 0
        Me.cbo_MonthHours2.Visible = False
        '
        'frm_Month6
        '
        Me.frm_Month6.Controls.Add(Me.lbl_MonthHours6)
        Me.frm_Month6.Controls.Add(Me.cbo_MonthHours6)
        Me.frm_Month6.Location = New System.Drawing.Point(151, 92)
        Me.frm_Month6.Name = "frm_Month6"
        Me.frm_Month6.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month6.TabIndex = 6
        Me.frm_Month6.TabStop = False
        Me.frm_Month6.Text = "July"
        '
        'lbl_MonthHours6
        '
        Me.lbl_MonthHours6.AutoSize = True
        Me.lbl_MonthHours6.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours6.Name = "lbl_MonthHours6"
        Me.lbl_MonthHours6.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours6.TabIndex = 2
        Me.lbl_MonthHours6.Text = "hours"
        '
        'cbo_MonthHours6
        '
        Me.cbo_MonthHours6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours6.FormattingEnabled = True
        Me.cbo_MonthHours6.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours6.Name = "cbo_MonthHours6"
        Me.cbo_MonthHours6.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours6.TabIndex = 0
        Me.cbo_MonthHours6.Visible = False
        '
        'frm_Month1
        '
        Me.frm_Month1.Controls.Add(Me.lbl_MonthHours1)
        Me.frm_Month1.Controls.Add(Me.cbo_MonthHours1)
        Me.frm_Month1.Location = New System.Drawing.Point(6, 132)
        Me.frm_Month1.Name = "frm_Month1"
        Me.frm_Month1.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month1.TabIndex = 1
        Me.frm_Month1.TabStop = False
        Me.frm_Month1.Text = "February"
        '
        'lbl_MonthHours1
        '
        Me.lbl_MonthHours1.AutoSize = True
        Me.lbl_MonthHours1.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours1.Name = "lbl_MonthHours1"
        Me.lbl_MonthHours1.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours1.TabIndex = 2
        Me.lbl_MonthHours1.Text = "hours"
        '
        'cbo_MonthHours1
        '
        Me.cbo_MonthHours1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours1.FormattingEnabled = True
        Me.cbo_MonthHours1.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours1.Name = "cbo_MonthHours1"
        Me.cbo_MonthHours1.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours1.TabIndex = 0
        Me.cbo_MonthHours1.Visible = False
        '
        'frm_Month0
        '
        Me.frm_Month0.Controls.Add(Me.lbl_MonthHours0)
        Me.frm_Month0.Controls.Add(Me.cbo_MonthHours0)
        Me.frm_Month0.Location = New System.Drawing.Point(6, 92)
        Me.frm_Month0.Name = "frm_Month0"
        Me.frm_Month0.Size = New System.Drawing.Size(133, 40)
        Me.frm_Month0.TabIndex = 0
        Me.frm_Month0.TabStop = False
        Me.frm_Month0.Text = "January"
        '
        'lbl_MonthHours0
        '
        Me.lbl_MonthHours0.AutoSize = True
        Me.lbl_MonthHours0.Location = New System.Drawing.Point(97, 17)
        Me.lbl_MonthHours0.Name = "lbl_MonthHours0"
        Me.lbl_MonthHours0.Size = New System.Drawing.Size(33, 13)
        Me.lbl_MonthHours0.TabIndex = 2
        Me.lbl_MonthHours0.Text = "hours"
        '
        'cbo_MonthHours0
        '
        Me.cbo_MonthHours0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MonthHours0.FormattingEnabled = True
        Me.cbo_MonthHours0.Location = New System.Drawing.Point(6, 13)
        Me.cbo_MonthHours0.Name = "cbo_MonthHours0"
        Me.cbo_MonthHours0.Size = New System.Drawing.Size(85, 21)
        Me.cbo_MonthHours0.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(9, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(274, 59)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = resources.GetString("Label11.Text")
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
        Me.fra_ScheduleInfo.Location = New System.Drawing.Point(110, 384)
        Me.fra_ScheduleInfo.Name = "fra_ScheduleInfo"
        Me.fra_ScheduleInfo.Size = New System.Drawing.Size(385, 95)
        Me.fra_ScheduleInfo.TabIndex = 2
        Me.fra_ScheduleInfo.TabStop = False
        Me.fra_ScheduleInfo.Text = "Loading Data"
        Me.fra_ScheduleInfo.Visible = False
        '
        'cmd_ScheduleInfo_OK
        '
        Me.cmd_ScheduleInfo_OK.Location = New System.Drawing.Point(322, 11)
        Me.cmd_ScheduleInfo_OK.Name = "cmd_ScheduleInfo_OK"
        Me.cmd_ScheduleInfo_OK.Size = New System.Drawing.Size(40, 75)
        Me.cmd_ScheduleInfo_OK.TabIndex = 3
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
        Me.cbo_Chiller_YN.TabIndex = 2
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
        Me.cbo_Month_YN.TabIndex = 1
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
        Me.cbo_Hvac_YN.TabIndex = 0
        '
        'cmd_Weekly1
        '
        Me.cmd_Weekly1.Location = New System.Drawing.Point(11, 384)
        Me.cmd_Weekly1.Name = "cmd_Weekly1"
        Me.cmd_Weekly1.Size = New System.Drawing.Size(93, 49)
        Me.cmd_Weekly1.TabIndex = 7
        Me.cmd_Weekly1.Text = "Weekly: M-F, 8-5 only"
        Me.cmd_Weekly1.UseVisualStyleBackColor = True
        '
        'cmd_Weekly2
        '
        Me.cmd_Weekly2.Location = New System.Drawing.Point(11, 437)
        Me.cmd_Weekly2.Name = "cmd_Weekly2"
        Me.cmd_Weekly2.Size = New System.Drawing.Size(93, 49)
        Me.cmd_Weekly2.TabIndex = 8
        Me.cmd_Weekly2.Text = "Weekly: Copy Mon to Tue-Fri"
        Me.cmd_Weekly2.UseVisualStyleBackColor = True
        '
        'cmd_Test
        '
        Me.cmd_Test.Location = New System.Drawing.Point(11, 492)
        Me.cmd_Test.Name = "cmd_Test"
        Me.cmd_Test.Size = New System.Drawing.Size(93, 49)
        Me.cmd_Test.TabIndex = 9
        Me.cmd_Test.Text = "Input: 8,760 Hours"
        Me.cmd_Test.UseVisualStyleBackColor = True
        '
        'cmd_Output
        '
        Me.cmd_Output.Location = New System.Drawing.Point(379, 492)
        Me.cmd_Output.Name = "cmd_Output"
        Me.cmd_Output.Size = New System.Drawing.Size(93, 49)
        Me.cmd_Output.TabIndex = 4
        Me.cmd_Output.Text = "Go To Output Screen"
        Me.cmd_Output.UseVisualStyleBackColor = True
        Me.cmd_Output.Visible = False
        '
        'cmd_Monthly1
        '
        Me.cmd_Monthly1.Location = New System.Drawing.Point(523, 384)
        Me.cmd_Monthly1.Name = "cmd_Monthly1"
        Me.cmd_Monthly1.Size = New System.Drawing.Size(93, 49)
        Me.cmd_Monthly1.TabIndex = 10
        Me.cmd_Monthly1.Text = "Monthly: Maximum hours"
        Me.cmd_Monthly1.UseVisualStyleBackColor = True
        Me.cmd_Monthly1.Visible = False
        '
        'cmd_Restart
        '
        Me.cmd_Restart.Location = New System.Drawing.Point(523, 485)
        Me.cmd_Restart.Name = "cmd_Restart"
        Me.cmd_Restart.Size = New System.Drawing.Size(93, 25)
        Me.cmd_Restart.TabIndex = 5
        Me.cmd_Restart.Text = "Restart Screen"
        Me.cmd_Restart.UseVisualStyleBackColor = True
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Location = New System.Drawing.Point(523, 516)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(93, 25)
        Me.cmd_Exit.TabIndex = 6
        Me.cmd_Exit.Text = "Exit Program"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_LoadSchedule
        '
        Me.cmd_LoadSchedule.Location = New System.Drawing.Point(241, 492)
        Me.cmd_LoadSchedule.Name = "cmd_LoadSchedule"
        Me.cmd_LoadSchedule.Size = New System.Drawing.Size(93, 49)
        Me.cmd_LoadSchedule.TabIndex = 3
        Me.cmd_LoadSchedule.Text = "Go to Load Schedule Screen"
        Me.cmd_LoadSchedule.UseVisualStyleBackColor = True
        Me.cmd_LoadSchedule.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(124, 513)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Fill Data"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(301, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'frm_OpSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(627, 548)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmd_LoadSchedule)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Restart)
        Me.Controls.Add(Me.cmd_Monthly1)
        Me.Controls.Add(Me.cmd_Output)
        Me.Controls.Add(Me.cmd_Test)
        Me.Controls.Add(Me.cmd_Weekly2)
        Me.Controls.Add(Me.cmd_Weekly1)
        Me.Controls.Add(Me.fra_ScheduleInfo)
        Me.Controls.Add(Me.fra_Monthly_Schedule)
        Me.Controls.Add(Me.fra_Weekly_Schedule)
        Me.Name = "frm_OpSchedule"
        Me.Text = "Operating Schedule Screen"
        Me.fra_Weekly_Schedule.ResumeLayout(False)
        Me.frm_Day6.ResumeLayout(False)
        Me.frm_Day6.PerformLayout()
        Me.frm_Day3.ResumeLayout(False)
        Me.frm_Day3.PerformLayout()
        Me.frm_Day4.ResumeLayout(False)
        Me.frm_Day4.PerformLayout()
        Me.frm_Day5.ResumeLayout(False)
        Me.frm_Day5.PerformLayout()
        Me.frm_Day1.ResumeLayout(False)
        Me.frm_Day1.PerformLayout()
        Me.frm_Day2.ResumeLayout(False)
        Me.frm_Day2.PerformLayout()
        Me.frm_Day0.ResumeLayout(False)
        Me.frm_Day0.PerformLayout()
        Me.fra_Monthly_Schedule.ResumeLayout(False)
        Me.frm_Month11.ResumeLayout(False)
        Me.frm_Month11.PerformLayout()
        Me.frm_Month10.ResumeLayout(False)
        Me.frm_Month10.PerformLayout()
        Me.frm_Month5.ResumeLayout(False)
        Me.frm_Month5.PerformLayout()
        Me.frm_Month9.ResumeLayout(False)
        Me.frm_Month9.PerformLayout()
        Me.frm_Month4.ResumeLayout(False)
        Me.frm_Month4.PerformLayout()
        Me.frm_Month8.ResumeLayout(False)
        Me.frm_Month8.PerformLayout()
        Me.frm_Month3.ResumeLayout(False)
        Me.frm_Month3.PerformLayout()
        Me.frm_Month7.ResumeLayout(False)
        Me.frm_Month7.PerformLayout()
        Me.frm_Month2.ResumeLayout(False)
        Me.frm_Month2.PerformLayout()
        Me.frm_Month6.ResumeLayout(False)
        Me.frm_Month6.PerformLayout()
        Me.frm_Month1.ResumeLayout(False)
        Me.frm_Month1.PerformLayout()
        Me.frm_Month0.ResumeLayout(False)
        Me.frm_Month0.PerformLayout()
        Me.fra_ScheduleInfo.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fra_Weekly_Schedule As System.Windows.Forms.GroupBox
    Friend WithEvents frm_Day6 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_to6 As System.Windows.Forms.Label
    Friend WithEvents cbo_Start6 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Finish6 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Day3 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_to3 As System.Windows.Forms.Label
    Friend WithEvents cbo_Start3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Finish3 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Day4 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_to4 As System.Windows.Forms.Label
    Friend WithEvents cbo_Start4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Finish4 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Day5 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_to5 As System.Windows.Forms.Label
    Friend WithEvents cbo_Start5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Finish5 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Day1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_to1 As System.Windows.Forms.Label
    Friend WithEvents cbo_Start1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Finish1 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Day2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_to2 As System.Windows.Forms.Label
    Friend WithEvents cbo_Start2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Finish2 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Day0 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_to0 As System.Windows.Forms.Label
    Friend WithEvents cbo_Start0 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Finish0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents fra_Monthly_Schedule As System.Windows.Forms.GroupBox
    Friend WithEvents frm_Month11 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours11 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours11 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month10 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours10 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours10 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month5 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours5 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours5 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month9 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours9 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours9 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours4 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours4 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month8 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours8 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours8 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours3 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours3 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month7 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours7 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours7 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours2 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours2 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month6 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours6 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours6 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours1 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours1 As System.Windows.Forms.ComboBox
    Friend WithEvents frm_Month0 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_MonthHours0 As System.Windows.Forms.Label
    Friend WithEvents cbo_MonthHours0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents fra_ScheduleInfo As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_Weekly1 As System.Windows.Forms.Button
    Friend WithEvents cmd_Weekly2 As System.Windows.Forms.Button
    Friend WithEvents cmd_Test As System.Windows.Forms.Button
    Friend WithEvents cmd_Output As System.Windows.Forms.Button
    Friend WithEvents cmd_Monthly1 As System.Windows.Forms.Button
    Friend WithEvents cmd_Restart As System.Windows.Forms.Button
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_ScheduleInfo_OK As System.Windows.Forms.Button
    Friend WithEvents lbl_Chiller_YN As System.Windows.Forms.Label
    Friend WithEvents lbl_Month_YN As System.Windows.Forms.Label
    Friend WithEvents lbl_Hvac_YN As System.Windows.Forms.Label
    Friend WithEvents cbo_Chiller_YN As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Month_YN As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Hvac_YN As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_LoadSchedule As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
