<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_WeatherUpload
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_WeatherUpload))
        Me.OpenFileDialogWeather = New System.Windows.Forms.OpenFileDialog()
        Me.cmd_SelectFile = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Status = New System.Windows.Forms.Label()
        Me.txt_LocationName = New System.Windows.Forms.TextBox()
        Me.lbl_LocationName = New System.Windows.Forms.Label()
        Me.cmd_UploadFile = New System.Windows.Forms.Button()
        Me.rdb_DBWBCombined = New System.Windows.Forms.RadioButton()
        Me.fra_SelectDataType = New System.Windows.Forms.GroupBox()
        Me.rdb_DBWBSeparate = New System.Windows.Forms.RadioButton()
        Me.cmd_SelectDBFile = New System.Windows.Forms.Button()
        Me.cmd_SelectWBFile = New System.Windows.Forms.Button()
        Me.lst_Weather = New System.Windows.Forms.ListBox()
        Me.cmd_DeleteLocation = New System.Windows.Forms.Button()
        Me.lbl_AvaiLoc = New System.Windows.Forms.Label()
        Me.cmd_GoInput = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fra_SelectDataType.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialogWeather
        '
        Me.OpenFileDialogWeather.FileName = "OpenFileDialog1"
        '
        'cmd_SelectFile
        '
        Me.cmd_SelectFile.Location = New System.Drawing.Point(12, 77)
        Me.cmd_SelectFile.Name = "cmd_SelectFile"
        Me.cmd_SelectFile.Size = New System.Drawing.Size(75, 50)
        Me.cmd_SelectFile.TabIndex = 1
        Me.cmd_SelectFile.Text = "Select File to Upload"
        Me.cmd_SelectFile.UseVisualStyleBackColor = True
        Me.cmd_SelectFile.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 358)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Status :"
        '
        'txt_Status
        '
        Me.txt_Status.AutoSize = True
        Me.txt_Status.Location = New System.Drawing.Point(48, 358)
        Me.txt_Status.Name = "txt_Status"
        Me.txt_Status.Size = New System.Drawing.Size(167, 13)
        Me.txt_Status.TabIndex = 2
        Me.txt_Status.Text = "Select the Weather File to Upload"
        '
        'txt_LocationName
        '
        Me.txt_LocationName.Location = New System.Drawing.Point(93, 137)
        Me.txt_LocationName.Name = "txt_LocationName"
        Me.txt_LocationName.Size = New System.Drawing.Size(156, 20)
        Me.txt_LocationName.TabIndex = 4
        Me.txt_LocationName.Visible = False
        '
        'lbl_LocationName
        '
        Me.lbl_LocationName.AutoSize = True
        Me.lbl_LocationName.Location = New System.Drawing.Point(13, 140)
        Me.lbl_LocationName.Name = "lbl_LocationName"
        Me.lbl_LocationName.Size = New System.Drawing.Size(79, 13)
        Me.lbl_LocationName.TabIndex = 4
        Me.lbl_LocationName.Text = "Location Name"
        Me.lbl_LocationName.Visible = False
        '
        'cmd_UploadFile
        '
        Me.cmd_UploadFile.Location = New System.Drawing.Point(12, 164)
        Me.cmd_UploadFile.Name = "cmd_UploadFile"
        Me.cmd_UploadFile.Size = New System.Drawing.Size(75, 50)
        Me.cmd_UploadFile.TabIndex = 5
        Me.cmd_UploadFile.Text = "Upload File"
        Me.cmd_UploadFile.UseVisualStyleBackColor = True
        Me.cmd_UploadFile.Visible = False
        '
        'rdb_DBWBCombined
        '
        Me.rdb_DBWBCombined.AutoSize = True
        Me.rdb_DBWBCombined.Checked = True
        Me.rdb_DBWBCombined.Location = New System.Drawing.Point(6, 13)
        Me.rdb_DBWBCombined.Name = "rdb_DBWBCombined"
        Me.rdb_DBWBCombined.Size = New System.Drawing.Size(144, 17)
        Me.rdb_DBWBCombined.TabIndex = 0
        Me.rdb_DBWBCombined.TabStop = True
        Me.rdb_DBWBCombined.Text = "TXT file with DB and WB"
        Me.rdb_DBWBCombined.UseVisualStyleBackColor = True
        '
        'fra_SelectDataType
        '
        Me.fra_SelectDataType.Controls.Add(Me.rdb_DBWBSeparate)
        Me.fra_SelectDataType.Controls.Add(Me.rdb_DBWBCombined)
        Me.fra_SelectDataType.Location = New System.Drawing.Point(12, 12)
        Me.fra_SelectDataType.Name = "fra_SelectDataType"
        Me.fra_SelectDataType.Size = New System.Drawing.Size(203, 59)
        Me.fra_SelectDataType.TabIndex = 0
        Me.fra_SelectDataType.TabStop = False
        Me.fra_SelectDataType.Text = "Select Available Data Type :"
        '
        'rdb_DBWBSeparate
        '
        Me.rdb_DBWBSeparate.AutoSize = True
        Me.rdb_DBWBSeparate.Location = New System.Drawing.Point(6, 36)
        Me.rdb_DBWBSeparate.Name = "rdb_DBWBSeparate"
        Me.rdb_DBWBSeparate.Size = New System.Drawing.Size(166, 17)
        Me.rdb_DBWBSeparate.TabIndex = 1
        Me.rdb_DBWBSeparate.Text = "Two TXT files for DB and WB"
        Me.rdb_DBWBSeparate.UseVisualStyleBackColor = True
        '
        'cmd_SelectDBFile
        '
        Me.cmd_SelectDBFile.Location = New System.Drawing.Point(93, 77)
        Me.cmd_SelectDBFile.Name = "cmd_SelectDBFile"
        Me.cmd_SelectDBFile.Size = New System.Drawing.Size(75, 50)
        Me.cmd_SelectDBFile.TabIndex = 2
        Me.cmd_SelectDBFile.Text = "Select DB File to Upload"
        Me.cmd_SelectDBFile.UseVisualStyleBackColor = True
        Me.cmd_SelectDBFile.Visible = False
        '
        'cmd_SelectWBFile
        '
        Me.cmd_SelectWBFile.Location = New System.Drawing.Point(174, 77)
        Me.cmd_SelectWBFile.Name = "cmd_SelectWBFile"
        Me.cmd_SelectWBFile.Size = New System.Drawing.Size(75, 50)
        Me.cmd_SelectWBFile.TabIndex = 3
        Me.cmd_SelectWBFile.Text = "Select WB File to Upload"
        Me.cmd_SelectWBFile.UseVisualStyleBackColor = True
        Me.cmd_SelectWBFile.Visible = False
        '
        'lst_Weather
        '
        Me.lst_Weather.FormattingEnabled = True
        Me.lst_Weather.Location = New System.Drawing.Point(312, 25)
        Me.lst_Weather.Name = "lst_Weather"
        Me.lst_Weather.Size = New System.Drawing.Size(124, 290)
        Me.lst_Weather.TabIndex = 8
        '
        'cmd_DeleteLocation
        '
        Me.cmd_DeleteLocation.Location = New System.Drawing.Point(312, 324)
        Me.cmd_DeleteLocation.Name = "cmd_DeleteLocation"
        Me.cmd_DeleteLocation.Size = New System.Drawing.Size(124, 47)
        Me.cmd_DeleteLocation.TabIndex = 7
        Me.cmd_DeleteLocation.Text = "Delete Selected Location"
        Me.cmd_DeleteLocation.UseVisualStyleBackColor = True
        '
        'lbl_AvaiLoc
        '
        Me.lbl_AvaiLoc.AutoSize = True
        Me.lbl_AvaiLoc.Location = New System.Drawing.Point(322, 9)
        Me.lbl_AvaiLoc.Name = "lbl_AvaiLoc"
        Me.lbl_AvaiLoc.Size = New System.Drawing.Size(105, 13)
        Me.lbl_AvaiLoc.TabIndex = 13
        Me.lbl_AvaiLoc.Text = "Available Locations :"
        '
        'cmd_GoInput
        '
        Me.cmd_GoInput.Location = New System.Drawing.Point(12, 305)
        Me.cmd_GoInput.Name = "cmd_GoInput"
        Me.cmd_GoInput.Size = New System.Drawing.Size(82, 46)
        Me.cmd_GoInput.TabIndex = 6
        Me.cmd_GoInput.Text = "Go to Input Screen"
        Me.cmd_GoInput.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(226, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'frm_WeatherUpload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 380)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmd_GoInput)
        Me.Controls.Add(Me.lbl_AvaiLoc)
        Me.Controls.Add(Me.cmd_DeleteLocation)
        Me.Controls.Add(Me.lst_Weather)
        Me.Controls.Add(Me.cmd_SelectWBFile)
        Me.Controls.Add(Me.cmd_SelectDBFile)
        Me.Controls.Add(Me.fra_SelectDataType)
        Me.Controls.Add(Me.cmd_UploadFile)
        Me.Controls.Add(Me.lbl_LocationName)
        Me.Controls.Add(Me.txt_LocationName)
        Me.Controls.Add(Me.txt_Status)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmd_SelectFile)
        Me.Name = "frm_WeatherUpload"
        Me.Text = "Weather Upload"
        Me.fra_SelectDataType.ResumeLayout(False)
        Me.fra_SelectDataType.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialogWeather As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmd_SelectFile As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_Status As System.Windows.Forms.Label
    Friend WithEvents txt_LocationName As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LocationName As System.Windows.Forms.Label
    Friend WithEvents cmd_UploadFile As System.Windows.Forms.Button
    Friend WithEvents rdb_DBWBCombined As System.Windows.Forms.RadioButton
    Friend WithEvents fra_SelectDataType As System.Windows.Forms.GroupBox
    Friend WithEvents rdb_DBWBSeparate As System.Windows.Forms.RadioButton
    Friend WithEvents cmd_SelectDBFile As System.Windows.Forms.Button
    Friend WithEvents cmd_SelectWBFile As System.Windows.Forms.Button
    Friend WithEvents lst_Weather As System.Windows.Forms.ListBox
    Friend WithEvents cmd_DeleteLocation As System.Windows.Forms.Button
    Friend WithEvents lbl_AvaiLoc As System.Windows.Forms.Label
    Friend WithEvents cmd_GoInput As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
