<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Input
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbo_OADT As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_AirCooled_OK As System.Windows.Forms.Button
    Friend WithEvents lbl_AirFollow1 As System.Windows.Forms.Label
    Friend WithEvents lbl_indoor1 As System.Windows.Forms.Label
    Friend WithEvents lbl_AC_Source As System.Windows.Forms.Label
    Friend WithEvents lbl_OADT1 As System.Windows.Forms.Label
    Friend WithEvents txt_Location As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' WinForms makes radio buttons in the same container exclude each other, so each chiller's N/Y
    ''' pair stays in its own chiller frame to work on its own. Y lists the user-defined chillers
    ''' of the USERCHILLER folder in the compressor box, N the built-in compressor types.
    ''' </summary>
    Friend WithEvents rdb_Chiller1N As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller1Y As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller2N As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller2Y As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller3N As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller3Y As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller4N As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller4Y As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller5N As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Chiller5Y As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form. They keep their values for the
    ''' life of the form, not per call, so a value left from an earlier step is still there later.
    ''' </summary>
    Dim Chiller As Integer
    Dim j As Integer
    Dim Index As Integer
    Dim ExitYN As Integer
    ''' <summary>
    ''' These arrays start as Nothing and hold no elements until assigned, so reading from them
    ''' earlier throws a NullReferenceException.
    ''' </summary>
    Dim found() As System.Windows.Forms.Control
    Dim foundcombo() As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string.
    ''' </summary>
    Dim tempcont As String
    ''' <summary>
    ''' True while frm_Input_Load puts the stored values into the boxes, so the handlers that
    ''' only inform the user keep quiet then.
    ''' </summary>
    Dim Filling As Boolean

    ''' <summary>
    ''' InitializeComponent creates every control declared above, and they are all Nothing until it
    ''' runs. Any setup code must go after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component list throws.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched then. components stays Nothing if the designer never created it, so
            ' the check also guards that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
