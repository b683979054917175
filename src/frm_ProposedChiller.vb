' Declares a Windows Forms window whose fields are text boxes, labels, a group box, a button and a
' picture box for chiller figures, plus a few integer, string and control-array fields kept at
' class level. The DesignerGenerated attribute marks the class as owned by the Windows Form
' Designer, and Partial lets further declarations of the same class add members. Text boxes come
' in sets of four per numeric suffix (energy, power, hours, efficiency), and the first digit of
' each suffix matches the 3 or 4 in the related label and group-box names. Because every control
' field is declared WithEvents, handler methods can bind to them with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_ProposedChiller
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Set 3 has three suffixes, 3000, 3010 and 3020. Each suffix has the same four boxes, so a new
    ''' row needs all four declared with one shared suffix.
    ''' </summary>
    Friend WithEvents txt_Energy3010 As System.Windows.Forms.TextBox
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
    Friend WithEvents lbl_Energy3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Hours3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Power3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Eff3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group box named with the same 4 as the txt_*4xxx boxes and lbl_*4 labels.
    ''' </summary>
    Friend WithEvents fra_Chiller4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Set 4 declares totals only for energy and hours. No power or efficiency total field exists.
    ''' </summary>
    Friend WithEvents txt_EnergyTotal4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_HoursTotal4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Set 4 has eleven suffixes, 4000 through 4100 in steps of ten. They are declared here out of
    ''' numeric order.
    ''' </summary>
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
    Friend WithEvents lbl_Energy4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Hours4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Power4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Eff4 As System.Windows.Forms.Label
    Friend WithEvents cmd_Return As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Class-level Dim fields are Private and start at 0 or Nothing. They keep their values across
    ''' method calls on the same form instance, so one method can leave state for another.
    ''' </summary>
    Dim Chiller As Integer
    Dim LoadNum As Integer
    Dim j As Integer
    ''' <summary>
    ''' Declared without a size, so it is Nothing until assigned. Its Control element type matches
    ''' the array returned by ControlCollection.Find.
    ''' </summary>
    Dim found() As Control
    ''' <summary>
    ''' Starts as Nothing until a method assigns it.
    ''' </summary>
    Dim tempcont As String
End Class
