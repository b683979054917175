''' <summary>
''' Shows the chilled-water (CHW) and condenser-water (CW) pump inputs and energy results that are
''' held in the Old_ values. The load handler first copies the live per-chiller, per-load pump power
''' and energy arrays and the system totals into their Old_ counterparts, but only on the first
''' visit or when RerunningFromOutput is True. Every display after that reads only the Old_ values.
''' It then sets which energy boxes are visible from the Yes/No speed flags, the cooling type and
''' the chiller count. Finally it fills the boxes and sets PumpEnergyTotal_Old from the system
''' totals that match those flags.
''' </summary>
Public Class frm_CurrentPump

    ' ** Set Variables for Use in this Form Only **
    Dim Chiller As Integer
    Dim LoadNum As Integer
    Dim j As Integer
    ''' <summary>
    ''' Holds the result of Controls.Find; only element 0 is ever read.
    ''' </summary>
    Dim found() As Control
    ''' <summary>
    ''' Name of the control being looked up, built from a prefix and a number.
    ''' </summary>
    Dim tempcont As String

    ''' <summary>
    ''' Runs on every opening, but the snapshot into Old_ happens only while FirstTimePump is 0 or
    ''' RerunningFromOutput is True. Later openings therefore show the values captured earlier.
    ''' </summary>
    Friend Sub frm_CurrentPump_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ***************************************************
        ' **** Display Saved Data Filename in Form Title ****
        ' ***************************************************
        If SavedData_YN = "Yes" Then
            ' The file name is added to the title only when SavedData_YN is exactly "Yes".
            Me.Text = Me.Text & " : " & SavedDataFileName
        End If

        ' ********************************
        ' **** Populate Current Labels ***
        ' ********************************

        If FirstTimePump = 0 Or RerunningFromOutput = True Then
            ' Copies only chillers 0 to NC_Old - 1. With NC_Old = 3, slots 3 and 4 of each Old_
            ' array keep whatever they held before.
            For Chiller = 0 To NC_Old - 1
                For LoadNum = 0 To 10
                    Old_CHW_Pump_Power(Chiller, LoadNum) = CHW_Pump_Power(Chiller, LoadNum)
                    Old_CW_Pump_Power(Chiller, LoadNum) = CW_Pump_Power(Chiller, LoadNum)
                    Old_CHW_PumpVSD_Power(Chiller, LoadNum) = CHW_PumpVSD_Power(Chiller, LoadNum)
                    Old_CW_PumpVSD_Power(Chiller, LoadNum) = CW_PumpVSD_Power(Chiller, LoadNum)
                Next LoadNum
                Old_CHW_Pump_Energy_Total(Chiller) = CHW_Pump_Energy_Total(Chiller)
                Old_CW_Pump_Energy_Total(Chiller) = CW_Pump_Energy_Total(Chiller)
                Old_CHW_PumpVSD_Energy_Total(Chiller) = CHW_PumpVSD_Energy_Total(Chiller)
                Old_CW_PumpVSD_Energy_Total(Chiller) = CW_PumpVSD_Energy_Total(Chiller)
            Next Chiller
            Old_CHW_Pump_Energy_System = CHW_Pump_Energy_System
            Old_CW_Pump_Energy_System = CW_Pump_Energy_System
            Old_CHW_PumpVSD_Energy_System = CHW_PumpVSD_Energy_System
            Old_CW_PumpVSD_Energy_System = CW_PumpVSD_Energy_System
            Old_Pump_Energy = Pump_Energy
            Old_PumpVSD_Energy = PumpVSD_Energy
            ' Setting the flag to 1 stops later loads from overwriting the snapshot, unless
            ' RerunningFromOutput is True.
            FirstTimePump = 1
        End If

        ' For an air-cooled system both CW frames are hidden.
        If CoolType_Old = "Air-Cooled" Then
            fra_CWPump.Visible = False
            fra_CWPumpSummary.Visible = False
        End If

        ' Boxes txt_Energy00 to 09 use two-digit names, so each Select Case maps j to a
        ' zero-padded suffix. Going by the fills below, 00-04 hold constant-speed CHW totals and
        ' 05-09 hold VSD totals.
        Dim tempnum As String = "00"
        ' "Yes" shows the VSD column and its system total and hides the constant ones; "No" does
        ' the reverse. Any other value leaves visibility unchanged.
        If CHWVariable_YN_Old = "Yes" Then
            For j = 0 To 4
                Select Case j
                    Case 0 : tempnum = "00"
                    Case 1 : tempnum = "01"
                    Case 2 : tempnum = "02"
                    Case 3 : tempnum = "03"
                    Case 4 : tempnum = "04"
                End Select
                tempcont = "txt_Energy" & tempnum : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
            Next j
            For j = 5 To 9
                Select Case j
                    Case 5 : tempnum = "05"
                    Case 6 : tempnum = "06"
                    Case 7 : tempnum = "07"
                    Case 8 : tempnum = "08"
                    Case 9 : tempnum = "09"
                End Select
                tempcont = "txt_Energy" & tempnum : found = Me.Controls.Find(tempcont, True) : found(0).Visible = True
            Next j
            txt_EnergyTotal0.Visible = False
            txt_EnergyTotal1.Visible = True
            lbl_CHWConstant.Visible = False
        ElseIf CHWVariable_YN_Old = "No" Then
            For j = 0 To 4
                Select Case j
                    Case 0 : tempnum = "00"
                    Case 1 : tempnum = "01"
                    Case 2 : tempnum = "02"
                    Case 3 : tempnum = "03"
                    Case 4 : tempnum = "04"
                End Select
                tempcont = "txt_Energy" & tempnum : found = Me.Controls.Find(tempcont, True) : found(0).Visible = True
            Next j
            For j = 5 To 9
                Select Case j
                    Case 5 : tempnum = "05"
                    Case 6 : tempnum = "06"
                    Case 7 : tempnum = "07"
                    Case 8 : tempnum = "08"
                    Case 9 : tempnum = "09"
                End Select
                tempcont = "txt_Energy" & tempnum : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
            Next j
            txt_EnergyTotal0.Visible = True
            txt_EnergyTotal1.Visible = False
            lbl_CHWVariable.Visible = False
        End If
        ' CW boxes 10 to 19 already have two digits, so j is appended directly. Boxes 10-14 are
        ' constant-speed and 15-19 are VSD.
        If CWVariable_YN_Old = "Yes" Then
            For j = 10 To 14
                tempcont = "txt_Energy" & j : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
            Next j
            For j = 15 To 19
                tempcont = "txt_Energy" & j : found = Me.Controls.Find(tempcont, True) : found(0).Visible = True
            Next j
            txt_EnergyTotal2.Visible = False
            txt_EnergyTotal3.Visible = True
            lbl_CWConstant.Visible = False
        ElseIf CWVariable_YN_Old = "No" Then
            For j = 10 To 14
                tempcont = "txt_Energy" & j : found = Me.Controls.Find(tempcont, True) : found(0).Visible = True
            Next j
            For j = 15 To 19
                tempcont = "txt_Energy" & j : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
            Next j
            txt_EnergyTotal2.Visible = True
            txt_EnergyTotal3.Visible = False
            lbl_CWVariable.Visible = False
        End If

        ' Hides every box and label for a chiller slot beyond NC_Old. With NC_Old = 2, j = 2 hides
        ' txt_Energy02, 07, 12 and 17 and lbl_Chiller02 and 08. This runs after the speed choice,
        ' so it overrides boxes shown above.
        For j = 0 To 4
            If j > (NC_Old - 1) Then
                Select Case j
                    Case 0 : tempnum = "00"
                    Case 1 : tempnum = "01"
                    Case 2 : tempnum = "02"
                    Case 3 : tempnum = "03"
                    Case 4 : tempnum = "04"
                End Select
                tempcont = "txt_Energy" & tempnum : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
                ' The VSD box for slot j is numbered five higher, so slot 0 maps to 05.
                Select Case j
                    Case 0 : tempnum = "05"
                    Case 1 : tempnum = "06"
                    Case 2 : tempnum = "07"
                    Case 3 : tempnum = "08"
                    Case 4 : tempnum = "09"
                End Select
                tempcont = "txt_Energy" & tempnum : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
                ' In VB, + binds tighter than &, so j = 2 gives "txt_Energy12" and, on the next
                ' line, "txt_Energy17".
                tempcont = "txt_Energy" & j + 10 : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
                tempcont = "txt_Energy" & j + 15 : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
                Select Case j
                    Case 0 : tempnum = "00"
                    Case 1 : tempnum = "01"
                    Case 2 : tempnum = "02"
                    Case 3 : tempnum = "03"
                    Case 4 : tempnum = "04"
                End Select
                tempcont = "lbl_Chiller" & tempnum : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
                ' The second label for slot j is numbered j + 6, so slot 4 maps to lbl_Chiller10.
                Select Case j
                    Case 0 : tempnum = "06"
                    Case 1 : tempnum = "07"
                    Case 2 : tempnum = "08"
                    Case 3 : tempnum = "09"
                    Case 4 : tempnum = "10"
                End Select
                tempcont = "lbl_Chiller" & tempnum : found = Me.Controls.Find(tempcont, True) : found(0).Visible = False
            End If
        Next j

        ' The input boxes show the Old_ settings, converted to text on assignment.
        txt_CHWVariable_YN.Text = CHWVariable_YN_Old
        txt_CHWFlow.Text = CHWPumpFlow_Old
        txt_CHWPumpMotorSize.Text = CHWPumpMotorSize_Old
        txt_CHWPumpEFF.Text = CHWPumpEff_Old
        txt_CHWMotorEff.Text = CHWMotorEff_Old

        txt_CWVariable_YN.Text = CWVariable_YN_Old
        txt_CWFlow.Text = CWPumpFlow_Old
        txt_CWPumpMotorSize.Text = CWPumpMotorSize_Old
        txt_CWPumpEff.Text = CWPumpEff_Old
        txt_CWMotorEff.Text = CWMotorEff_Old

        ' All five slots are filled, hidden or not, with the pattern ##,##0. It groups thousands
        ' and rounds to a whole number, so 12345.6 shows as 12,346.
        txt_Energy00.Text = Format(Old_CHW_Pump_Energy_Total(0), "##,##0")
        txt_Energy01.Text = Format(Old_CHW_Pump_Energy_Total(1), "##,##0")
        txt_Energy02.Text = Format(Old_CHW_Pump_Energy_Total(2), "##,##0")
        txt_Energy03.Text = Format(Old_CHW_Pump_Energy_Total(3), "##,##0")
        txt_Energy04.Text = Format(Old_CHW_Pump_Energy_Total(4), "##,##0")
        txt_Energy05.Text = Format(Old_CHW_PumpVSD_Energy_Total(0), "##,##0")
        txt_Energy06.Text = Format(Old_CHW_PumpVSD_Energy_Total(1), "##,##0")
        txt_Energy07.Text = Format(Old_CHW_PumpVSD_Energy_Total(2), "##,##0")
        txt_Energy08.Text = Format(Old_CHW_PumpVSD_Energy_Total(3), "##,##0")
        txt_Energy09.Text = Format(Old_CHW_PumpVSD_Energy_Total(4), "##,##0")

        txt_Energy10.Text = Format(Old_CW_Pump_Energy_Total(0), "##,##0")
        txt_Energy11.Text = Format(Old_CW_Pump_Energy_Total(1), "##,##0")
        txt_Energy12.Text = Format(Old_CW_Pump_Energy_Total(2), "##,##0")
        txt_Energy13.Text = Format(Old_CW_Pump_Energy_Total(3), "##,##0")
        txt_Energy14.Text = Format(Old_CW_Pump_Energy_Total(4), "##,##0")
        txt_Energy15.Text = Format(Old_CW_PumpVSD_Energy_Total(0), "##,##0")
        txt_Energy16.Text = Format(Old_CW_PumpVSD_Energy_Total(1), "##,##0")
        txt_Energy17.Text = Format(Old_CW_PumpVSD_Energy_Total(2), "##,##0")
        txt_Energy18.Text = Format(Old_CW_PumpVSD_Energy_Total(3), "##,##0")
        txt_Energy19.Text = Format(Old_CW_PumpVSD_Energy_Total(4), "##,##0")

        txt_EnergyTotal0.Text = Format(Old_CHW_Pump_Energy_System, "##,##0")
        txt_EnergyTotal1.Text = Format(Old_CHW_PumpVSD_Energy_System, "##,##0")
        txt_EnergyTotal2.Text = Format(Old_CW_Pump_Energy_System, "##,##0")
        txt_EnergyTotal3.Text = Format(Old_CW_PumpVSD_Energy_System, "##,##0")

        ' For each loop, the total uses the system figure that matches its speed flag. Air-cooled
        ' uses CHW alone. For example, water-cooled with CHW "Yes" and CW "No" adds the CHW VSD
        ' total to the constant CW total. Any other cooling type or flag value leaves
        ' PumpEnergyTotal_Old unchanged.
        If CoolType_Old = "Air-Cooled" Then
            If CHWVariable_YN_Old = "Yes" Then
                PumpEnergyTotal_Old = Old_CHW_PumpVSD_Energy_System
            ElseIf CHWVariable_YN_Old = "No" Then
                PumpEnergyTotal_Old = Old_CHW_Pump_Energy_System
            End If
        ElseIf CoolType_Old = "Water-Cooled" Then
            If CHWVariable_YN_Old = "Yes" And CWVariable_YN_Old = "Yes" Then
                PumpEnergyTotal_Old = Old_CHW_PumpVSD_Energy_System + Old_CW_PumpVSD_Energy_System
            ElseIf CHWVariable_YN_Old = "Yes" And CWVariable_YN_Old = "No" Then
                PumpEnergyTotal_Old = Old_CHW_PumpVSD_Energy_System + Old_CW_Pump_Energy_System
            ElseIf CHWVariable_YN_Old = "No" And CWVariable_YN_Old = "Yes" Then
                PumpEnergyTotal_Old = Old_CHW_Pump_Energy_System + Old_CW_PumpVSD_Energy_System
            ElseIf CHWVariable_YN_Old = "No" And CWVariable_YN_Old = "No" Then
                PumpEnergyTotal_Old = Old_CHW_Pump_Energy_System + Old_CW_Pump_Energy_System
            End If
        End If

    End Sub

    Private Sub cmd_Help_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CallHelp()
    End Sub

    Private Sub CallHelp()
    End Sub

    ''' <summary>
    ''' Shows the output form before closing this one, then disposes this instance.
    ''' </summary>
    Private Sub cmd_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Return.Click
        frm_Output.Show()
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the help form by setting its Visible property rather than calling Show.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        frm_HelpCurrentPump.Visible = True
    End Sub

End Class
