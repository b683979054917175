''' <summary>
''' Shows the proposed chilled-water (CHW) and condenser-water (CW) pump energy for each chiller and
''' in total, using module-level values shared with the rest of the program. On load it first picks,
''' for each loop, either the constant-flow boxes (txt_Energy00–04, 10–14) or the variable-speed
''' boxes (05–09, 15–19), then hides every box and label for chiller slots at or above NC, fills the
''' summary and energy boxes, and finally writes PumpEnergyTotal from the totals that match CoolType
''' and the two flow flags. The chiller-count pass must run after the flow-mode passes, because it
''' overrides their visibility. The return button hands control back to frm_OutputNew, and the
''' picture box opens the help form.
''' </summary>
Public Class frm_ProposedPump

    ''' <summary>
    ''' Holds the result of each Controls.Find lookup. Every use reads found(0), so a name that
    ''' matches no control leaves an empty array and raises an exception.
    ''' </summary>
    Dim found() As Control
    ''' <summary>
    ''' The control name being built for the next lookup.
    ''' </summary>
    Dim tempcont As String

    Friend Sub frm_ProposedPump_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'Check Text at top of form and if Saved Data Set was opened load add file name
        '/////////////////////////////////////////////////////////////////////////////////////////////////////

        If SavedData_YN = "Yes" Then
            ' The title changes only when SavedData_YN is exactly "Yes", since the string
            ' comparison is case-sensitive.
            Me.Text = Me.Text + " : " + SavedDataFileName
        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'Air-Cooled Edits
        '/////////////////////////////////////////////////////////////////////////////////////////////////////

        If CoolType = "Air-Cooled" Then
            ' Only the CW frames are hidden. The CW visibility blocks and the CW energy
            ' assignments below still run on the hidden controls.
            fra_CWPump.Visible = False
            fra_CWPumpSummary.Visible = False
        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'CHW
        '/////////////////////////////////////////////////////////////////////////////////////////////////////

        Dim ii As Integer          'Index for looping for chillers
        Dim j As Integer
        Dim k As Integer
        Dim m As Integer
        ' Two-digit suffix for control names. Names such as txt_Energy03 are zero-padded, but
        ' joining an Integer would give "txt_Energy3", which Find would not locate.
        Dim iichiller As String = "00"

        ' If the flag is neither "Yes" nor "No", neither branch runs, and the CHW boxes keep their
        ' designer visibility.
        If CHWVariable_YN = "Yes" Then

            'CHW Constant Flow Hide
            For ii = 0 To 4

                ' Maps the index to its padded suffix. For example, ii = 3 gives "03" and
                ' therefore tempcont "txt_Energy03".
                Select Case ii
                    Case 0
                        iichiller = "00"
                    Case 1
                        iichiller = "01"
                    Case 2
                        iichiller = "02"
                    Case 3
                        iichiller = "03"
                    Case 4
                        iichiller = "04"
                End Select

                tempcont = "txt_Energy" & iichiller
                ' Passing True searches nested containers as well, so boxes inside frames are
                ' found.
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False
            Next

            'CHW Variable Flow Show
            For j = 5 To 9

                Select Case j
                    Case 5
                        iichiller = "05"
                    Case 6
                        iichiller = "06"
                    Case 7
                        iichiller = "07"
                    Case 8
                        iichiller = "08"
                    Case 9
                        iichiller = "09"
                End Select

                tempcont = "txt_Energy" & iichiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = True
            Next

            ' Only the total for the active mode is shown. The label naming the other mode is
            ' hidden.
            txt_EnergyTotal0.Visible = False
            txt_EnergyTotal1.Visible = True
            lbl_CHWConstant.Visible = False

        ElseIf CHWVariable_YN = "No" Then

            'CHW Constant Flow Show
            For k = 0 To 4

                Select Case k
                    Case 0
                        iichiller = "00"
                    Case 1
                        iichiller = "01"
                    Case 2
                        iichiller = "02"
                    Case 3
                        iichiller = "03"
                    Case 4
                        iichiller = "04"
                End Select

                tempcont = "txt_Energy" & iichiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = True
            Next

            'CHW Variable Flow Hide
            For m = 5 To 9

                Select Case m
                    Case 5
                        iichiller = "05"
                    Case 6
                        iichiller = "06"
                    Case 7
                        iichiller = "07"
                    Case 8
                        iichiller = "08"
                    Case 9
                        iichiller = "09"
                End Select

                tempcont = "txt_Energy" & iichiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False
            Next

            ' This mirrors the variable-flow branch: the constant-flow total shows, and the
            ' variable label is hidden.
            txt_EnergyTotal0.Visible = True
            txt_EnergyTotal1.Visible = False
            lbl_CHWVariable.Visible = False
        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'CW
        '/////////////////////////////////////////////////////////////////////////////////////////////////////

        Dim l As Integer
        Dim p As Integer
        ' As with CHW, any value other than "Yes" or "No" leaves the CW boxes untouched.
        If CWVariable_YN = "Yes" Then

            For l = 10 To 14
                ' Indexes 10 to 19 already have two digits, so plain concatenation forms the name
                ' without a padding step.
                tempcont = "txt_Energy" & l
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False
            Next

            For p = 15 To 19
                tempcont = "txt_Energy" & p
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = True
            Next

            txt_EnergyTotal2.Visible = False
            txt_EnergyTotal3.Visible = True
            lbl_CWConstant.Visible = False

        ElseIf CWVariable_YN = "No" Then

            For l = 10 To 14
                tempcont = "txt_Energy" & l
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = True
            Next

            For p = 15 To 19
                tempcont = "txt_Energy" & p
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False
            Next

            txt_EnergyTotal2.Visible = True
            txt_EnergyTotal3.Visible = False
            lbl_CWVariable.Visible = False

        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'Turn off of the unused chillers in the lables and text boxes
        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim i As Integer       'Index for chillers
        Dim tempint As Integer

        ' Hides all four energy boxes and both name labels for each slot whose index is NC or
        ' higher. For NC = 3, slots 3 and 4 lose txt_Energy03/08/13/18 and 04/09/14/19, plus
        ' lbl_Chiller03, 09, 04 and 10. NC of 5 or more hides nothing, and NC = 0 hides all five
        ' slots.
        For i = 0 To 4
            If i > NC - 1 Then
                'Disable the relevant chiller energies for that number of chillers
                'CHW Constant and Variable
                Select Case i
                    Case 0
                        iichiller = "00"
                    Case 1
                        iichiller = "01"
                    Case 2
                        iichiller = "02"
                    Case 3
                        iichiller = "03"
                    Case 4
                        iichiller = "04"
                End Select

                tempcont = "txt_Energy" & iichiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False

                ' The variable-flow CHW box for a slot sits 5 places on. For example, i = 2 gives
                ' "07".
                Select Case i
                    Case 0
                        iichiller = "05"
                    Case 1
                        iichiller = "06"
                    Case 2
                        iichiller = "07"
                    Case 3
                        iichiller = "08"
                    Case 4
                        iichiller = "09"
                End Select

                tempcont = "txt_Energy" & iichiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False

                'CW Constant and Variable
                tempint = i + 10
                ' The constant CW box is at i + 10 and the variable CW box at i + 15. For example,
                ' i = 4 gives txt_Energy14 and txt_Energy19.
                tempcont = "txt_Energy" & tempint
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False

                tempint = i + 15
                tempcont = "txt_Energy" & tempint
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False

                'Disable the relevant chiller name
                Select Case i
                    Case 0
                        iichiller = "00"
                    Case 1
                        iichiller = "01"
                    Case 2
                        iichiller = "02"
                    Case 3
                        iichiller = "03"
                    Case 4
                        iichiller = "04"
                End Select

                ' The first name label for a slot uses the same padded index as the constant CHW
                ' box, so i = 1 gives lbl_Chiller01.
                tempcont = "lbl_Chiller" & iichiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False

                ' The second name label is offset by 6 rather than 5: i = 0 gives lbl_Chiller06
                ' and i = 4 gives lbl_Chiller10.
                Select Case i
                    Case 0
                        iichiller = "06"
                    Case 1
                        iichiller = "07"
                    Case 2
                        iichiller = "08"
                    Case 3
                        iichiller = "09"
                    Case 4
                        iichiller = "10"
                End Select

                tempcont = "lbl_Chiller" & iichiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False

            End If
        Next

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'CHW Summary
        '/////////////////////////////////////////////////////////////////////////////////////////////////////

        txt_CHWVariable_YN.Text = CHWVariable_YN

        ' The summary boxes receive the shared pump inputs directly, whatever the flow mode.
        txt_CHWFlow.Text = CHWPumpFlow
        txt_CHWPumpMotorSize.Text = CHWPumpMotorSize
        txt_CHWPumpEFF.Text = CHWPumpEff
        txt_CHWMotorEff.Text = CHWMotorEff

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'CW Summary
        '/////////////////////////////////////////////////////////////////////////////////////////////////////

        txt_CWVariable_YN.Text = CWVariable_YN

        txt_CWFlow.Text = CWPumpFlow
        txt_CWPumpMotorSize.Text = CWPumpMotorSize
        txt_CWPumpEff.Text = CWPumpEff
        txt_CWMotorEff.Text = CWMotorEff

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'All energy text boxes
        '/////////////////////////////////////////////////////////////////////////////////////////////////////

        'CHW
        txt_Energy00.Text = Format(CHW_Pump_Energy_Total(0), "##,##0")
        txt_Energy01.Text = Format(CHW_Pump_Energy_Total(1), "##,##0")
        txt_Energy02.Text = Format(CHW_Pump_Energy_Total(2), "##,##0")
        txt_Energy03.Text = Format(CHW_Pump_Energy_Total(3), "##,##0")
        txt_Energy04.Text = Format(CHW_Pump_Energy_Total(4), "##,##0")

        ' "##,##0" prints thousands separators and no decimals, rounding the value. For example,
        ' 12345.6 shows as "12,346" and zero shows as "0". All ten CHW boxes are filled even when
        ' hidden, so hidden boxes still hold values.
        txt_Energy05.Text = Format(CHW_PumpVSD_Energy_Total(0), "##,##0")
        txt_Energy06.Text = Format(CHW_PumpVSD_Energy_Total(1), "##,##0")
        txt_Energy07.Text = Format(CHW_PumpVSD_Energy_Total(2), "##,##0")
        txt_Energy08.Text = Format(CHW_PumpVSD_Energy_Total(3), "##,##0")
        txt_Energy09.Text = Format(CHW_PumpVSD_Energy_Total(4), "##,##0")

        'CW
        txt_Energy10.Text = Format(CW_Pump_Energy_Total(0), "##,##0")
        txt_Energy11.Text = Format(CW_Pump_Energy_Total(1), "##,##0")
        txt_Energy12.Text = Format(CW_Pump_Energy_Total(2), "##,##0")
        txt_Energy13.Text = Format(CW_Pump_Energy_Total(3), "##,##0")
        txt_Energy14.Text = Format(CW_Pump_Energy_Total(4), "##,##0")
        ' The CW boxes are filled the same way even for air-cooled plants, where their frame is
        ' hidden.
        txt_Energy15.Text = Format(CW_PumpVSD_Energy_Total(0), "##,##0")
        txt_Energy16.Text = Format(CW_PumpVSD_Energy_Total(1), "##,##0")
        txt_Energy17.Text = Format(CW_PumpVSD_Energy_Total(2), "##,##0")
        txt_Energy18.Text = Format(CW_PumpVSD_Energy_Total(3), "##,##0")
        txt_Energy19.Text = Format(CW_PumpVSD_Energy_Total(4), "##,##0")

        'Combining total energy for CHW and CW respectively
        'CHW
        txt_EnergyTotal0.Text = Format(CHW_Pump_Energy_System, "##,##0")
        ' Both totals of each loop are written, and the earlier visibility choice decides which
        ' one the user sees.
        txt_EnergyTotal1.Text = Format(CHW_PumpVSD_Energy_System, "##,##0")

        'CW
        txt_EnergyTotal2.Text = Format(CW_Pump_Energy_System, "##,##0")
        txt_EnergyTotal3.Text = Format(CW_PumpVSD_Energy_System, "##,##0")


        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'Populating Combined Pump Energy
        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        If CoolType = "Air-Cooled" Then

            ' Air-cooled plants have no CW pumps, so only the CHW total for the chosen flow mode
            ' counts.
            If CHWVariable_YN = "Yes" Then

                PumpEnergyTotal = CHW_PumpVSD_Energy_System

            ElseIf CHWVariable_YN = "No" Then

                PumpEnergyTotal = CHW_Pump_Energy_System

            End If

        ElseIf CoolType = "Water-Cooled" Then

            ' Each water-cooled combination adds the CHW and CW totals for the chosen modes. For
            ' example, CHW "Yes" with CW "No" sums the variable-speed CHW total and the constant
            ' CW total. If CoolType or either flag holds any other string, no branch matches and
            ' PumpEnergyTotal keeps its earlier value.
            If CHWVariable_YN = "Yes" And CWVariable_YN = "Yes" Then

                PumpEnergyTotal = CHW_PumpVSD_Energy_System + CW_PumpVSD_Energy_System

            ElseIf CHWVariable_YN = "Yes" And CWVariable_YN = "No" Then

                PumpEnergyTotal = CHW_PumpVSD_Energy_System + CW_Pump_Energy_System

            ElseIf CHWVariable_YN = "No" And CWVariable_YN = "Yes" Then

                PumpEnergyTotal = CHW_Pump_Energy_System + CW_PumpVSD_Energy_System

            ElseIf CHWVariable_YN = "No" And CWVariable_YN = "No" Then
                PumpEnergyTotal = CHW_Pump_Energy_System + CW_Pump_Energy_System
            End If

        End If

    End Sub

    Private Sub cmd_Return_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Return.Click
        ' The form is hidden rather than closed, so this instance and its controls stay alive
        ' while frm_OutputNew is shown.
        frm_OutputNew.Show()
        Me.Hide()
    End Sub

    Private Sub cmd_Help_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call CallHelp()

    End Sub

    Private Sub CallHelp()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' Help is shown by making the help form's default instance visible, leaving this form open
        ' behind it.
        frm_HelpProposedPump.Visible = True

    End Sub
End Class
