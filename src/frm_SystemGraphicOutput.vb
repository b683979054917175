' On load, the form fills its labels with a summary of a chiller plant and shows one schematic
' picture for that plant. The values it reads (compressor names, capacities, efficiencies, pump
' and tower settings, costs) are shared values not declared in this class. The Load handler first
' fills the labels common to every plant. It then sizes the chilled-water pump and, for
' water-cooled plants, the condenser pump when their size is zero, using GetPumpHP to round up to
' a listed motor size and writing the result back to the shared size. Finally it branches on
' CoolType and the chiller count NC to set per-chiller labels and pick the diagram. The hide
' button disposes the form, so each viewing needs a new instance.
Imports System
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D

Public Class frm_SystemGraphicOutput

    ''' <summary>
    ''' Runs once per form instance. The five per-chiller arrays are read at indexes 0 to 4 whatever
    ''' NC is, so each array must have at least five elements or this line throws before anything is
    ''' shown.
    ''' </summary>
    Private Sub frm_SystemGraphicOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Compressor1 As String = Compressor(0), Compressor2 As String = Compressor(1), Compressor3 As String = Compressor(2), Compressor4 As String = Compressor(3), Compressor5 As String = Compressor(4)
        Dim Capacity1 As Single = Capacity(0), Capacity2 As Single = Capacity(1), Capacity3 As Single = Capacity(2), Capacity4 As Single = Capacity(3), Capacity5 As Single = Capacity(4)
        Dim FLE_YN1 As String = FLE_YN(0), FLE_YN2 As String = FLE_YN(1), FLE_YN3 As String = FLE_YN(2), FLE_YN4 As String = FLE_YN(3), FLE_YN5 As String = FLE_YN(4)
        Dim FLE1 As Single = FLE(0), FLE2 As Single = FLE(1), FLE3 As Single = FLE(2), FLE4 As Single = FLE(3), FLE5 As Single = FLE(4)

        'Show Chilled Water Properties 
        txt_CHWT.Text = "CHWT = " & CHWT & " F"

        'Show Condenser Water Properties 
        If CWT_YN = "Yes" Then
            ' CWT_YN must equal "Yes" exactly; any other value, including an empty one, shows the
            ' CWT_Follow value instead.
            txt_CWT.Text = "CWT = " & CWT & " F"
        Else
            txt_CWT.Text = "CWT Follow = " & CWT_Follow & " F"
        End If


        'Show Chilled Water Properties

        txt_CHWPumpEfficiency.Text = "CHW Pump Efficiency = " & CHWPumpEff & "%"
        'Calculate Pump HP If the User Did Not Specify it
        If CHWPumpMotorSize = 0 Then
            ' Sums all five capacities whatever NC is, so a nonzero capacity in an unused chiller
            ' slot raises the result. The total is multiplied by flow per ton and 30, divided by
            ' 3960, divided by the efficiency as a fraction, then divided by NC to give a size per
            ' pump. Example: capacities 500 and 500 with the rest zero, 2.4 GPM/Ton, 75%
            ' efficiency and NC = 2 give 1000 × 2.4 × 30 / 3960 = 18.18, then 18.18 / 0.75 =
            ' 24.24, then 24.24 / 2 = 12.12.
            CHWPumpMotorSize = (Capacity(0) + Capacity(1) + Capacity(2) + Capacity(3) + Capacity(4)) * CHWPumpFlow * 30 / 3960 / (CHWPumpEff / 100) / NC
            ' Rounds up to a listed motor size, so 12.12 becomes 15. The shared CHWPumpMotorSize
            ' is overwritten, so on the next load it is no longer zero and this calculation is
            ' skipped.
            CHWPumpMotorSize = GetPumpHP(CHWPumpMotorSize)
            txt_CHWPumpHP.Text = CHWPumpMotorSize & " hp"
        Else
            txt_CHWPumpHP.Text = CHWPumpMotorSize & " hp"
        End If

        txt_CHWMotorEfficiency.Text = "CHW Motor Efficiency = " & CHWMotorEff & "%"
        txt_CHWPumpFlow.Text = "CHW Pump Flow = " & CHWPumpFlow & " GPM/Ton"

        'Show Condenser Water Properties 

        txt_CWPumpEfficiency.Text = "CW Pump Efficiency = " & CWPumpEff & "%"
        txt_CWMotorEfficiency.Text = "CW Motor Efficiency = " & CWMotorEff & "%"
        txt_CWPumpFlow.Text = "CW Pump Flow = " & CWPumpFlow & " GPM/Ton"

        'Show Tower Properties
        txt_TowerType.Text = TowerType
        ' TowerNum, FanNum, TowerTonnage and FanHP are shown for every plant, but the air-cooled
        ' branch below hides these labels.
        txt_TowerNum.Text = "Number of Towers: " & TowerNum
        txt_TowerFanNum.Text = "Cells per Tower: " & FanNum
        txt_TowerSize.Text = "Tower Size: " & TowerTonnage & " Tons"
        txt_TowerFanHP.Text = "Fan Size: " & FanHP & " hp"



        'Show Other Properties

        txt_Location.Text = "Location: " & ChillerLocation
        txt_CoolType.Text = "Cool Type: " & CoolType
        ' The costs are joined to the text with default number-to-string conversion, so no
        ' rounding or currency format is applied.
        txt_ElecCost.Text = "Elec Cost: $" & ElecCost & " Per kWh"
        txt_NGCost.Text = "NG Cost: $" & NGCost & " Per MMBtu"



        ' An air-cooled plant has no tower or condenser loop, so every tower, free-cooling and
        ' condenser-water control is hidden. For this reason the condenser pump size is never
        ' calculated on this path.
        If CoolType = "Air-Cooled" Then
            txt_FreeCool.Visible = False
            txt_TowerSize.Visible = False
            txt_TowerType.Visible = False
            txt_TowerNum.Visible = False
            txt_TowerFanHP.Visible = False
            txt_TowerFanNum.Visible = False
            lbl_CoolingTower.Visible = False
            txt_CWPumpEfficiency.Visible = False
            txt_CWMotorEfficiency.Visible = False
            txt_CWPumpFlow.Visible = False
            txt_CWT.Visible = False
            lbl_CWPump.Visible = False
            txt_CWPumpHP.Visible = False

            ' Only NC values 1 to 5 have a case. Any other count leaves every chiller label and
            ' diagram in its designer state.
            Select Case NC
                Case 1
                    ' When FLE_YN is "Yes" the entered full-load value is shown as stored, with no
                    ' fixed decimals. Otherwise column 7 of that chiller's EfficiencyData row is
                    ' shown with three decimals, for example 0.6 becomes "0.600 kW/Ton Full Load".
                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else : txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    ' Each case shows only the air-cooled picture matching the chiller count and
                    ' hides the chiller labels above that count.
                    Pic_AC1Chiller.Visible = True
                    txt_Chiller2.Visible = False
                    txt_Chiller3.Visible = False
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    ' The label joins the chiller index, the compressor text and the capacity, for
                    ' example "#1 - " & X & ":500 Tons".
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor


                ' From two chillers on, each kW/ton label up to NC is made visible in both
                ' branches of its FLE_YN check.
                Case 2
                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else : txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN2 = "Yes" Then
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = Format(EfficiencyData(1, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    ' Two chillers: labels 3 to 5 are hidden, and labels 1 and 2 keep their
                    ' visibility.
                    Pic_AC2Chillers.Visible = True
                    txt_Chiller3.Visible = False
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons" 'Cap of Compressor


                ' Three chillers follow the same pattern: three kW/ton labels are filled, and
                ' chiller labels 4 and 5 are hidden.
                Case 3

                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN2 = "Yes" Then
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = Format(EfficiencyData(1, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN3 = "Yes" Then
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = Format(EfficiencyData(2, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    Pic_AC3Chillers.Visible = True
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons" 'Cap of Compressor
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons" 'Cap of Compressor

                ' Four chillers: only chiller label 5 is hidden.
                Case 4
                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN2 = "Yes" Then
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = Format(EfficiencyData(1, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN3 = "Yes" Then
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = Format(EfficiencyData(2, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN4 = "Yes" Then
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = FLE4 & " kW/Ton Full Load"
                    Else
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = Format(EfficiencyData(3, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    Pic_AC4Chillers.Visible = True
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons" 'Cap of Compressor
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons" 'Cap of Compressor
                    txt_Chiller4.Text = "#4 - " & Compressor4 & ":" & Capacity4 & " Tons" 'Cap of Compressor

                ' Five chillers: no chiller label is hidden, so all five need valid entries in the
                ' arrays.
                Case 5
                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN2 = "Yes" Then
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = Format(EfficiencyData(1, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN3 = "Yes" Then
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = Format(EfficiencyData(2, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN4 = "Yes" Then
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = FLE4 & " kW/Ton Full Load"
                    Else
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = Format(EfficiencyData(3, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN5 = "Yes" Then
                        txt_kWTon5.Visible = True
                        txt_kWTon5.Text = FLE5 & " kW/Ton Full Load"
                    Else
                        txt_kWTon5.Visible = True
                        txt_kWTon5.Text = Format(EfficiencyData(4, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    ' The picture for five air-cooled chillers.
                    Pic_AC5Chillers.Visible = True
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons" 'Cap of Compressor
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons" 'Cap of Compressor
                    txt_Chiller4.Text = "#4 - " & Compressor4 & ":" & Capacity4 & " Tons" 'Cap of Compressor
                    txt_Chiller5.Text = "#5 - " & Compressor5 & ":" & Capacity5 & " Tons" 'Cap of Compressor


            End Select

        ElseIf CoolType = "Water-Cooled" Then

            ' Only the exact text "Yes" counts as free cooling; any other value shows "NO".
            If FreeCool_YN = "Yes" Then
                txt_FreeCool.Text = "Free Cooling: Yes "
            Else : txt_FreeCool.Text = "Free Cooling: NO "
            End If

            'Show Pump HP or Calculate Pump HP If the User Did Not Specify it
            If CWPumpMotorSize = 0 Then
                ' Same sizing as the chilled-water pump, using the condenser flow and efficiency.
                ' For example, a 1000-ton total at 3 GPM/Ton, 80% efficiency and NC = 2 gives 1000
                ' × 3 × 30 / 3960 = 22.73, then / 0.8 = 28.41, then / 2 = 14.20, which GetPumpHP
                ' rounds up to 15. The shared CWPumpMotorSize keeps the rounded value.
                CWPumpMotorSize = (Capacity(0) + Capacity(1) + Capacity(2) + Capacity(3) + Capacity(4)) * CWPumpFlow * 30 / 3960 / (CWPumpEff / 100) / NC
                CWPumpMotorSize = GetPumpHP(CWPumpMotorSize)
                txt_CWPumpHP.Text = CWPumpMotorSize & " hp"

            Else
                txt_CWPumpHP.Text = CWPumpMotorSize & " hp"
            End If

            ' For water-cooled plants the diagram depends on three things: the chiller count,
            ' whether free cooling is used, and whether TowerNum is exactly 1. Any other tower
            ' count, including 0, selects the two-tower picture.
            Select Case NC
                'Chiller Type
                Case 1

                    ' Same kW/ton choice as the air-cooled branch: the entered FLE value when
                    ' FLE_YN is "Yes", otherwise EfficiencyData column 7 to three decimals.
                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    txt_Chiller2.Visible = False
                    txt_Chiller3.Visible = False
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    If FreeCool_YN = "Yes" Then                 ' If Using FREE Cooling
                        ' Both branches show the single-tower picture, so with one chiller
                        ' TowerNum does not change the diagram.
                        If TowerNum = 1 Then
                            Pic_FC1Chiller_1Tower.Visible = True
                        Else
                            Pic_FC1Chiller_1Tower.Visible = True
                        End If

                    Else        ' IF NOT using FREE COOLING

                        ' Without free cooling, one chiller also always gets the single-tower
                        ' picture.
                        If TowerNum = 1 Then
                            Pic_1Chiller_1Tower.Visible = True
                        Else
                            Pic_1Chiller_1Tower.Visible = True
                        End If
                    End If

                Case 2

                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"


                    End If
                    If FLE_YN2 = "Yes" Then
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = Format(EfficiencyData(1, 7), "0.000") & " kW/Ton Full Load"
                    End If

                    txt_Chiller3.Visible = False
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons" 'Cap of Compressor
                    ' From two chillers on there are four pictures per count: free cooling or not,
                    ' crossed with one tower or more.
                    If FreeCool_YN = "Yes" Then
                        If TowerNum = 1 Then
                            Pic_FC2Chillers_1Tower.Visible = True
                        Else
                            Pic_FC2Chillers_2Towers.Visible = True
                        End If
                    Else
                        If TowerNum = 1 Then
                            Pic_2Chillers_1Tower.Visible = True
                        Else
                            Pic_2Chillers_2Towers.Visible = True
                        End If
                    End If


                ' Three water-cooled chillers: three kW/ton labels are filled, chiller labels 4
                ' and 5 are hidden, and the diagram is chosen in the same way.
                Case 3
                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN2 = "Yes" Then
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = Format(EfficiencyData(1, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN3 = "Yes" Then
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = Format(EfficiencyData(2, 7), "0.000") & " kW/Ton Full Load"
                    End If


                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons" 'Cap of Compressor
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons" 'Cap of Compressor

                    If FreeCool_YN = "Yes" Then
                        If TowerNum = 1 Then
                            Pic_FC3Chillers_1Tower.Visible = True
                        Else
                            Pic_FC3Chillers_2Towers.Visible = True
                        End If
                    Else
                        If TowerNum = 1 Then
                            Pic_3Chillers_1Tower.Visible = True
                        Else
                            Pic_3Chillers_2Towers.Visible = True
                        End If
                    End If

                ' Four water-cooled chillers: only chiller label 5 is hidden before the diagram
                ' choice.
                Case 4
                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN2 = "Yes" Then
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = Format(EfficiencyData(1, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN3 = "Yes" Then
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = Format(EfficiencyData(2, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN4 = "Yes" Then
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = FLE4 & " kW/Ton Full Load"
                    Else
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = Format(EfficiencyData(3, 7), "0.000") & " kW/Ton Full Load"
                    End If

                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons" 'Cap of Compressor
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons" 'Cap of Compressor
                    txt_Chiller4.Text = "#4 - " & Compressor4 & ":" & Capacity4 & " Tons" 'Cap of Compressor
                    If FreeCool_YN = "Yes" Then
                        If TowerNum = 1 Then
                            Pic_FC4Chillers_1Tower.Visible = True
                        Else
                            Pic_FC4Chillers_2Towers.Visible = True
                        End If
                    Else
                        If TowerNum = 1 Then
                            Pic_4Chillers_1Tower.Visible = True
                        Else : Pic_4Chillers_2Towers.Visible = True
                        End If
                    End If

                ' Five water-cooled chillers: all five labels are filled, so all five array
                ' entries are read and shown.
                Case 5

                    If FLE_YN1 = "Yes" Then
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = Format(EfficiencyData(0, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN2 = "Yes" Then
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = Format(EfficiencyData(1, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN3 = "Yes" Then
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else

                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = Format(EfficiencyData(2, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN4 = "Yes" Then
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = FLE4 & " kW/Ton Full Load"
                    Else

                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = Format(EfficiencyData(3, 7), "0.000") & " kW/Ton Full Load"
                    End If
                    If FLE_YN5 = "Yes" Then
                        txt_kWTon5.Visible = True
                        txt_kWTon5.Text = FLE5 & " kW/Ton Full Load"
                    Else

                        txt_kWTon5.Visible = True
                        txt_kWTon5.Text = Format(EfficiencyData(4, 7), "0.000") & " kW/Ton Full Load"
                    End If

                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons" 'Cap of Compressor
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons" 'Cap of Compressor
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons" 'Cap of Compressor
                    txt_Chiller4.Text = "#4 - " & Compressor4 & ":" & Capacity4 & " Tons" 'Cap of Compressor
                    txt_Chiller5.Text = "#5 - " & Compressor5 & ":" & Capacity5 & " Tons" 'Cap of Compressor

                    ' Picks one of the four five-chiller diagrams; a TowerNum other than 1 gives
                    ' the two-tower version.
                    If FreeCool_YN = "Yes" Then
                        If TowerNum = 1 Then
                            Pic_FC5Chillers_1Tower.Visible = True
                        Else
                            Pic_FC5Chillers_2Towers.Visible = True
                        End If
                    Else
                        If TowerNum = 1 Then
                            Pic_5Chillers_1Tower.Visible = True
                        Else
                            Pic_5Chillers_2Towers.Visible = True
                        End If
                    End If


            End Select


        End If


    End Sub

    ''' <summary>
    ''' The form is disposed right after it is hidden, so this instance cannot be shown again. A new
    ''' instance runs Load again, reading the pump sizes already written back.
    ''' </summary>
    Private Sub cmd_HideSystemGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_HideSystemGraphic.Click
        Me.Hide()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Rounds a computed horsepower up to the next size in an ascending list of 21 motor sizes. The
    ''' result is returned untyped and converted by the caller.
    ''' </summary>
    Private Function GetPumpHP(ByVal PumpMotorSizeTemp As Single)

        Dim i
        Dim x As Single
        ' The sizes must stay in ascending order, because the search only compares each size with
        ' the next one.
        Dim PumpMotor(20)

        PumpMotor(0) = 1 / 2
        PumpMotor(1) = 1
        PumpMotor(2) = 1.5
        PumpMotor(3) = 2
        PumpMotor(4) = 3
        PumpMotor(5) = 5
        PumpMotor(6) = 7.5
        PumpMotor(7) = 10
        PumpMotor(8) = 15
        PumpMotor(9) = 20
        PumpMotor(10) = 25
        PumpMotor(11) = 30
        PumpMotor(12) = 40
        PumpMotor(13) = 50
        PumpMotor(14) = 60
        PumpMotor(15) = 75
        PumpMotor(16) = 100
        PumpMotor(17) = 125
        PumpMotor(18) = 150
        PumpMotor(19) = 175
        PumpMotor(20) = 200

        ' The input is copied into i and returned unchanged unless the loop finds a bracket for
        ' it.
        i = PumpMotorSizeTemp

        ' Checks the 20 adjacent pairs from (0.5, 1) up to (175, 200); x + 1 reaches index 20 at
        ' most, so the array is never overrun.
        For x = 0 To 19
            ' Both comparisons are strict. A value equal to a listed size, such as 10, is kept as
            ' 10; 12.12 lies between 10 and 15 and becomes 15. Values at or below 0.5, such as
            ' 0.3, and values at or above 200, such as 250, match no pair and are returned as
            ' given.
            If (i > PumpMotor(x)) And (i < (PumpMotor(x + 1))) Then
                i = PumpMotor(x + 1)
                Exit For

            End If
        Next x
        ' Returns the rounded size, or the original value when no pair bracketed it.
        GetPumpHP = i

    End Function

    Private Sub frm_SystemGraphicOutput_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint


    End Sub

End Class
