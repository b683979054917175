<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_FreeCooling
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
        Me.lbl_HEXTemp2 = New System.Windows.Forms.Label()
        Me.cbo_HEXTemp = New System.Windows.Forms.ComboBox()
        Me.lbl_HEXTemp1 = New System.Windows.Forms.Label()
        Me.cbo_HEX_YN = New System.Windows.Forms.ComboBox()
        Me.lbl_HEX_YN = New System.Windows.Forms.Label()
        Me.cmd_OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_HEXTemp2
        '
        Me.lbl_HEXTemp2.AutoSize = True
        Me.lbl_HEXTemp2.Location = New System.Drawing.Point(270, 35)
        Me.lbl_HEXTemp2.Name = "lbl_HEXTemp2"
        Me.lbl_HEXTemp2.Size = New System.Drawing.Size(17, 13)
        Me.lbl_HEXTemp2.TabIndex = 12
        Me.lbl_HEXTemp2.Text = "ºF"
        Me.lbl_HEXTemp2.Visible = False
        '
        'cbo_HEXTemp
        '
        Me.cbo_HEXTemp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_HEXTemp.FormattingEnabled = True
        Me.cbo_HEXTemp.Items.AddRange(New Object() {"10"})
        Me.cbo_HEXTemp.Location = New System.Drawing.Point(162, 31)
        Me.cbo_HEXTemp.Name = "cbo_HEXTemp"
        Me.cbo_HEXTemp.Size = New System.Drawing.Size(108, 21)
        Me.cbo_HEXTemp.TabIndex = 9
        Me.cbo_HEXTemp.Visible = False
        '
        'lbl_HEXTemp1
        '
        Me.lbl_HEXTemp1.AutoSize = True
        Me.lbl_HEXTemp1.Location = New System.Drawing.Point(12, 34)
        Me.lbl_HEXTemp1.Name = "lbl_HEXTemp1"
        Me.lbl_HEXTemp1.Size = New System.Drawing.Size(142, 13)
        Me.lbl_HEXTemp1.TabIndex = 11
        Me.lbl_HEXTemp1.Text = "HEX approach temperature?"
        Me.lbl_HEXTemp1.Visible = False
        '
        'cbo_HEX_YN
        '
        Me.cbo_HEX_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_HEX_YN.FormattingEnabled = True
        Me.cbo_HEX_YN.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbo_HEX_YN.Location = New System.Drawing.Point(162, 6)
        Me.cbo_HEX_YN.Name = "cbo_HEX_YN"
        Me.cbo_HEX_YN.Size = New System.Drawing.Size(108, 21)
        Me.cbo_HEX_YN.TabIndex = 8
        '
        'lbl_HEX_YN
        '
        Me.lbl_HEX_YN.AutoSize = True
        Me.lbl_HEX_YN.Location = New System.Drawing.Point(12, 9)
        Me.lbl_HEX_YN.Name = "lbl_HEX_YN"
        Me.lbl_HEX_YN.Size = New System.Drawing.Size(130, 13)
        Me.lbl_HEX_YN.TabIndex = 10
        Me.lbl_HEX_YN.Text = "Heat exchanger required?"
        '
        'cmd_OK
        '
        Me.cmd_OK.Location = New System.Drawing.Point(195, 67)
        Me.cmd_OK.Name = "cmd_OK"
        Me.cmd_OK.Size = New System.Drawing.Size(75, 23)
        Me.cmd_OK.TabIndex = 13
        Me.cmd_OK.Text = "OK"
        Me.cmd_OK.UseVisualStyleBackColor = True
        '
        'frm_FreeCooling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 102)
        Me.Controls.Add(Me.cmd_OK)
        Me.Controls.Add(Me.lbl_HEXTemp2)
        Me.Controls.Add(Me.cbo_HEXTemp)
        Me.Controls.Add(Me.lbl_HEXTemp1)
        Me.Controls.Add(Me.cbo_HEX_YN)
        Me.Controls.Add(Me.lbl_HEX_YN)
        Me.Name = "frm_FreeCooling"
        Me.Text = "System with Free Cooling ?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_HEXTemp2 As System.Windows.Forms.Label
    Friend WithEvents cbo_HEXTemp As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_HEXTemp1 As System.Windows.Forms.Label
    Friend WithEvents cbo_HEX_YN As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_HEX_YN As System.Windows.Forms.Label
    Friend WithEvents cmd_OK As System.Windows.Forms.Button
End Class
