' Declares the controls and form-level state of a Windows Forms screen for the current chiller. It
' has month group boxes, each holding eleven load-step text boxes from 0 to 100 in steps of 10
' plus a total box, with copy and paste buttons per month. It also has fields for the chiller's
' number, compressor, capacity and age, and buttons to go to the next chiller, produce output,
' restart or exit. Each control is a WithEvents field, so any handler declared with a Handles
' clause on it is attached when the designer assigns the field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_LoadScheduleNew
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The four command buttons sit outside the month groups. Because they are WithEvents,
    ''' assigning a new Button to one of these fields moves its Handles-bound handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents cmd_Restart As System.Windows.Forms.Button
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_Output As System.Windows.Forms.Button
    Friend WithEvents cmd_NextChiller As System.Windows.Forms.Button
    Friend WithEvents fra_Loading As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Text box names follow one pattern: three digits for the load step, then two digits for the
    ''' month index. For example, txt_Time_07011 is step 070 in month 11, and txt_Total11 is that
    ''' month's total. Button names pad the month to two digits (cmd_CopyMonth09), but group box
    ''' names do not (fra_Month9), so code that builds control names from a month number must format
    ''' each kind differently.
    ''' </summary>
    Friend WithEvents fra_Month11 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Total11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_10011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_09011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_08011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_07011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_06011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_05011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_04011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_03011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_02011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_01011 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_00011 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_PasteMonth11 As System.Windows.Forms.Button
    Friend WithEvents cmd_CopyMonth11 As System.Windows.Forms.Button
    Friend WithEvents fra_Month9 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Total9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_10009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_09009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_08009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_07009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_06009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_05009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_04009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_03009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_02009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_01009 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_00009 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_PasteMonth09 As System.Windows.Forms.Button
    Friend WithEvents cmd_CopyMonth09 As System.Windows.Forms.Button
    Friend WithEvents fra_Month10 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Total10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_10010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_09010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_08010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_07010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_06010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_05010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_04010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_03010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_02010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_01010 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_00010 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_PasteMonth10 As System.Windows.Forms.Button
    Friend WithEvents cmd_CopyMonth10 As System.Windows.Forms.Button
    Friend WithEvents fra_Month8 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Total8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_10008 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_09008 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_08008 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time_07008 As System.Windows.Forms.TextBox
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
    ''' <summary>
    ''' The label suffixes 0 to 100 match the three-digit load steps in the text box names.
    ''' </summary>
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
    ''' <summary>
    ''' This group box holds the read-out fields for the chiller the form is currently working on.
    ''' </summary>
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

    ''' <summary>
    ''' Class-level Dim fields are Private to this form, so only this class can use them.
    ''' </summary>
    Dim MonthNum As Integer
    Dim SenderMonthNum As Integer
    Dim SenderLoadNum As Integer
    Dim MonthNum2 As Integer
    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until a ReDim or assignment; indexing it before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Dim Total() As Single
    Dim Counter As Integer
    Dim Chiller As Integer
    Dim ExitYN As Integer
    ''' <summary>
    ''' An upper bound of 10 gives eleven slots, indices 0 to 10, one per load step. Index i lines
    ''' up with step i times 10, so index 7 corresponds to the 070 text boxes.
    ''' </summary>
    Dim Time_0To100(10) As Integer
    ''' <summary>
    ''' Unsized, like Total, so it stays Nothing until assigned.
    ''' </summary>
    Dim combinearray() As String
    ''' <summary>
    ''' Public, so code outside this form can read and replace this array. It is Nothing until
    ''' something assigns it.
    ''' </summary>
    Public txt_Time_0() As String
    ''' <summary>
    ''' In VB the 11 is the upper bound, so the array has twelve elements, indices 0 to 11. That
    ''' matches month indices running from 0 (fra_Month0) to 11 (fra_Month11), not from 1 to 12.
    ''' </summary>
    Public totalload(11) As Integer ' total load for each month of the year
    ''' <summary>
    ''' A String field that starts as Nothing until something assigns it.
    ''' </summary>
    Public TotalLoadOK As String
End Class
