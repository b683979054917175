' Declares a Windows Forms output window as a partial class, together with its working fields and
' the text boxes and labels that show energy, cost and MMBtu totals for chillers, pumps and
' towers, plus air-cooled values. The constructor calls InitializeComponent to create the
' controls, and Dispose releases the component container before the base form is disposed.
Option Strict Off
Option Explicit On

Imports System
Imports System.Windows.Forms
Imports System.Object

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Output
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level integers, so their values persist across calls on the same form instance instead
    ''' of resetting per method.
    ''' </summary>
    Dim Chiller, j, MonthNum, ExitYN As Integer
    ''' <summary>
    ''' Array of control references; it stays Nothing until an array is assigned to it.
    ''' </summary>
    Dim found() As Control
    Dim tempcont As String

    ''' <summary>
    ''' The control fields are Nothing until they are assigned, so InitializeComponent must run here
    ''' before anything touches a text box or label.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed even if disposing the container
        ' throws.
        Try
            ' Components are released only on an explicit Dispose, when Disposing is True, and
            ' only if the container was ever created.
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' With WithEvents, any Handles clause follows the field, so assigning a new control moves its
    ''' event handlers to that control.
    ''' </summary>
    Friend WithEvents txt_CHWVariable_YN As System.Windows.Forms.TextBox
    Friend WithEvents txt_CWPumpFlow As System.Windows.Forms.TextBox
    Friend WithEvents txt_MMBtuTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_CostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_EnergyTotal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_TotalConsumption As System.Windows.Forms.Label
    Friend WithEvents lbl_TotalMMBtu As System.Windows.Forms.Label
    Friend WithEvents lbl_TotalkWh As System.Windows.Forms.Label
    Friend WithEvents txt_PumpCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_PumpEnergyTotal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PumpConsumption As System.Windows.Forms.Label
    Friend WithEvents lbl_PumpkWh As System.Windows.Forms.Label
    Friend WithEvents txt_TowerCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_TowerkWhTotal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_TowerConsumption As System.Windows.Forms.Label
    Friend WithEvents lbl_TowerkWh As System.Windows.Forms.Label
    Friend WithEvents txt_ChillerMMBtuCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_ChillerMMBtuTotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_ChillerkWhCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents fra_AirCooledOutput As System.Windows.Forms.GroupBox
    Friend WithEvents txt_AirFollow_Output As System.Windows.Forms.TextBox
    Friend WithEvents lbl_AirFollow_Output As System.Windows.Forms.Label
    Friend WithEvents txt_Indoor_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_AC_Source_Output As System.Windows.Forms.TextBox
    Friend WithEvents txt_OADT_Output As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Indoor_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_AC_Source_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_OADT_Output As System.Windows.Forms.Label
    Friend WithEvents lbl_OutputComment As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
#End Region
End Class
