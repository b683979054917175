' Declares the members of one part of a partial Windows Forms form class: text boxes, buttons,
' labels, group boxes and a picture box, plus class-level integer, single and string fields that
' hold working state. Option Explicit On makes every variable need a declaration before use.
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_LoadSchedule
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these controls are declared WithEvents, methods with Handles clauses can receive
    ''' their events. Each field stays Nothing until a control is assigned to it.
    ''' </summary>
    Friend WithEvents txt_Time_02001 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_01001 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_00001 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_PasteMonth01 As System.Windows.Forms.Button
    Friend WithEvents cmd_CopyMonth01 As System.Windows.Forms.Button
    Friend WithEvents fra_Month0 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Total0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_10000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_09000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_08000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_07000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_06000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_05000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_04000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_03000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_02000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_01000 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_00000 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_PasteMonth00 As System.Windows.Forms.Button
    Friend WithEvents cmd_CopyMonth00 As System.Windows.Forms.Button
    Friend WithEvents lbl_total As System.Windows.Forms.Label
    Friend WithEvents lbl_100 As System.Windows.Forms.Label
    Friend WithEvents lbl_90 As System.Windows.Forms.Label
    Friend WithEvents lbl_80 As System.Windows.Forms.Label
    Friend WithEvents lbl_70 As System.Windows.Forms.Label
    Friend WithEvents lbl_60 As System.Windows.Forms.Label
    Friend WithEvents lbl_50 As System.Windows.Forms.Label
    Friend WithEvents lbl_40 As System.Windows.Forms.Label
    Friend WithEvents lbl_30 As System.Windows.Forms.Label
    Friend WithEvents lbl_20 As System.Windows.Forms.Label
    Friend WithEvents lbl_10 As System.Windows.Forms.Label
    Friend WithEvents lbl_0 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents fra_CurrentChiller As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Age As System.Windows.Forms.TextBox
    Friend WithEvents txt_Capacity As System.Windows.Forms.TextBox
    Friend WithEvents txt_Compressor As System.Windows.Forms.TextBox
    Friend WithEvents txt_ChillerNum As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Age As System.Windows.Forms.Label
    Friend WithEvents lbl_Capacity As System.Windows.Forms.Label
    Friend WithEvents lbl_Compressor As System.Windows.Forms.Label
    Friend WithEvents lbl_ChillerNum As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' A Dim at class level declares a Private field, so these values are seen only inside this
    ''' class and keep their contents between event calls.
    ''' </summary>
    Dim MonthNum As Integer
    Dim SenderMonthNum As Integer
    Dim SenderLoadNum As Integer
    Dim MonthNum2 As Integer
    ''' <summary>
    ''' This only declares an array reference, which is Nothing until it is assigned or given a size
    ''' with ReDim. Indexing it before then throws a NullReferenceException.
    ''' </summary>
    Dim Total As Single()
    Dim Counter As Integer
    Dim Chiller As Integer
    Dim ExitYN As Integer
    ''' <summary>
    ''' The upper bound is 10, so the array has eleven elements, indexes 0 through 10, all starting
    ''' at 0.
    ''' </summary>
    Dim Time_0To100(10) As Integer

    Dim combinearray As String()
    ''' <summary>
    ''' Despite its prefix, this is a Public string array rather than a TextBox. Like Total, it is
    ''' Nothing until assigned.
    ''' </summary>
    Public txt_Time_0 As String()
    ''' <summary>
    ''' The upper bound is 11, giving twelve Public elements, indexes 0 through 11, each starting at
    ''' 0.
    ''' </summary>
    Public totalload(11) As Integer

    Public TotalLoadOK As String

End Class
