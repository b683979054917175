' Declares the controls and working fields of a chiller form. The text boxes hold Power, Hours,
' Eff and Energy values, one set per load row, laid out for two chiller groups. Group 4 also has a
' GroupBox and total boxes, and the form has caption labels, a picture and a return button. The
' class is Partial and marked DesignerGenerated, so the compiler merges these members with any
' other Partial declarations of frm_CurrentChiller. Each control field stays Nothing until a
' control is created and assigned to it. Imports System.Math lets Math members be called here
' without the Math prefix.
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_CurrentChiller
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Row boxes are named by a four-digit suffix whose first digit is the chiller group and whose
    ''' rest steps by ten per row, so row 3 of group 4 is 4000 + 3 × 10, giving txt_Power4030. Being
    ''' WithEvents, these fields can be used in Handles clauses, and assigning another TextBox to a
    ''' field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents txt_Power3010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours3010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff3010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy3020 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power3020 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours3020 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff3020 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy3000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power3000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours3000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff3000 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group 4 declares eleven rows, 4000 through 4100, and each row has all four of Power, Hours,
    ''' Eff and Energy.
    ''' </summary>
    Friend WithEvents fra_Chiller4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Total box names end in the group digit alone, which keeps them apart from the four-digit row
    ''' names.
    ''' </summary>
    Friend WithEvents txt_EnergyTotal4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_HoursTotal4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4090 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4090 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4090 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4090 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txt_Energy4100 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4100 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4100 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4100 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4070 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4070 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4070 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4070 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4080 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4080 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4080 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4080 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4060 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4060 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4060 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4060 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4040 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4040 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4040 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4040 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4050 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4050 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4050 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4050 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4030 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4030 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4030 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4030 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4020 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4020 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4020 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4020 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Energy4000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Power4000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hours4000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Eff4000 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmd_Return As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' The one Dim gives both Chiller and LoadNum the Integer type, and both start at 0.
    ''' </summary>
    Dim Chiller, LoadNum As Integer
    ''' <summary>
    ''' As a form-level field, j keeps its value between method calls instead of resetting each
    ''' time.
    ''' </summary>
    Dim j As Integer
    ''' <summary>
    ''' Declared with no bounds, found is Nothing until an array is assigned, so indexing it first
    ''' throws NullReferenceException.
    ''' </summary>
    Dim found() As System.Windows.Forms.Control
    ''' <summary>
    ''' tempcont starts as Nothing rather than an empty string. In Visual Basic, = treats it as
    ''' equal to "", but calling .Length on it throws.
    ''' </summary>
    Dim tempcont As String
End Class
