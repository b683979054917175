''' <summary>
''' Shows a summary diagram of a chilled-water plant, filled from shared values held outside this
''' class: chiller count NC, the per-chiller arrays Compressor, Capacity, FLE_YN and FLE, and the
''' pump, tower and survey settings. The Load handler writes these values into text boxes. It then
''' uses the cooling type, chiller count, free-cooling flag and tower count to choose which picture
''' and which per-chiller labels are visible. When a pump motor size is zero, Load computes it from
''' total capacity, rounds it up to a standard size with GetPumpHP, and stores the result back in
''' the shared variable, so later opens treat it as an entered value. The hide button disposes the
''' form, so each showing needs a new instance.
''' </summary>
Public Class frm_SystemGraphic


    ''' <summary>
    ''' Runs once per form instance before it is first shown. All layout decisions are made here,
    ''' and the designer's default visibility applies to any control this method does not touch.
    ''' </summary>
    Private Sub frm_SystemGraphic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Copies slots 0 to 4 of each shared array into locals, whatever NC is, so each array must
        ' hold at least five elements or this line throws an index exception.
        Dim Compressor1 As String = Compressor(0), Compressor2 As String = Compressor(1), Compressor3 As String = Compressor(2), Compressor4 As String = Compressor(3), Compressor5 As String = Compressor(4)
        Dim Capacity1 As Single = Capacity(0), Capacity2 As Single = Capacity(1), Capacity3 As Single = Capacity(2), Capacity4 As Single = Capacity(3), Capacity5 As Single = Capacity(4)
        Dim FLE_YN1 As String = FLE_YN(0), FLE_YN2 As String = FLE_YN(1), FLE_YN3 As String = FLE_YN(2), FLE_YN4 As String = FLE_YN(3), FLE_YN5 As String = FLE_YN(4)
        Dim FLE1 As Single = FLE(0), FLE2 As Single = FLE(1), FLE3 As Single = FLE(2), FLE4 As Single = FLE(3), FLE5 As Single = FLE(4)


        'Fixed CHW
        txt_CHWT.Text = "CHWT = " & CHWT & " F"

        'Condenser Water:
        If CWT_YN = "Yes" Then 'Fixed CW
            ' Any CWT_YN value other than "Yes" falls to the follow branch, including an empty
            ' value.
            txt_CWT.Text = "CWT = " & CWT & " F"
        Else 'Follow CW
            ' Follow mode shows CWT_Follow instead of the fixed CWT, using the same label.
            txt_CWT.Text = "CWT Follow = " & CWT_Follow & " F"
        End If

        'CHW Pump Efficiency:
        txt_CHWPumpEfficiency.Text = "CHW Pump Efficiency = " & CHWPumpEff & "%"

        'CHW Pump Size+CHW Pump Motor Size: 
        If CHWPumpMotorSize = 0 Then 'SIZED
            ' Zero means "size it". All five capacities are summed regardless of NC, so unused
            ' slots add to the result unless they are zero. Example: capacities 500, 500, 0, 0, 0
            ' with 2.4 GPM/Ton, 70% efficiency and NC = 2 give 1000*2.4*30/3960/0.7/2 ≈ 12.99. If
            ' NC or CHWPumpEff is zero, the Single division yields Infinity rather than an error.
            CHWPumpMotorSize = (Capacity(0) + Capacity(1) + Capacity(2) + Capacity(3) + Capacity(4)) * CHWPumpFlow * 30 / 3960 / (CHWPumpEff / 100) / NC
            ' Rounds 12.99 up to 15 and overwrites the shared zero, so reopening the form takes
            ' the entered branch and shows 15 without recomputing.
            CHWPumpMotorSize = GetPumpHP(CHWPumpMotorSize)
            txt_CHWPumpHP.Text = CHWPumpMotorSize & " hp"
        Else 'ENTERED
            ' A nonzero size entered by the user is shown exactly as entered and is not snapped to
            ' a standard size by GetPumpHP.
            txt_CHWPumpHP.Text = CHWPumpMotorSize & " hp"
        End If

        'CHW Motor Efficiency:
        txt_CHWMotorEfficiency.Text = "CHW Motor Efficiency = " & CHWMotorEff & "%"

        'CHW Pump Flow Rate
        txt_CHWPumpFlow.Text = "CHW Pump Flow = " & CHWPumpFlow & " GPM/Ton"

        'CW Pump Efficiency 
        txt_CWPumpEfficiency.Text = "CW Pump Efficiency = " & CWPumpEff & "%"

        'CW Motor Efficiency:
        txt_CWMotorEfficiency.Text = "CW Motor Efficiency = " & CWMotorEff & "%"

        'CW Pump Flow Rate 
        txt_CWPumpFlow.Text = "CW Pump Flow = " & CWPumpFlow & " GPM/Ton"

        'Cooling Tower Type & Tower Number & Fan Number: 
        txt_TowerType.Text = TowerType
        ' The tower and condenser-water texts are filled for every cooling type and are only
        ' hidden afterwards in the air-cooled branch.
        txt_TowerNum.Text = "Number of Towers: " & TowerNum
        txt_TowerFanNum.Text = "Cells per Tower: " & FanNum
        txt_TowerSize.Text = "Tower Size: " & TowerTonnage & " Tons"
        txt_TowerFanHP.Text = "Fan Size: " & FanHP & " hp"

        'Survey Results: 
        txt_Location.Text = "Location: " & ChillerLocation
        ' CoolType also chooses the branch below. Only the exact values "Air-Cooled" and
        ' "Water-Cooled" change visibility; any other value leaves every control as designed and
        ' shows no picture.
        txt_CoolType.Text = "Cool Type: " & CoolType
        txt_ElecCost.Text = "Elec Cost: $" & ElecCost & " Per kWh"
        txt_NGCost.Text = "NG Cost: $" & NGCost & " Per MMBtu"

        'Picture & Chillers & Towers & Pump & Free Cooling 
        ''Check Cooling Type
        If CoolType = "Air-Cooled" Then
            ' Air-cooled plants have no tower, condenser pump or free cooling, so those controls
            ' are hidden. CWPumpMotorSize is neither computed nor shown on this path.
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
            ''Choose chiller numbers
            Select Case NC
                ' Only the kW/Ton label for chiller 1 is handled here. It is hidden when FLE_YN1
                ' is not "Yes" but is never set visible, and the labels for chillers 2 to 5 keep
                ' their designer visibility. NC values outside 1 to 5 match no case, so no chiller
                ' picture appears.
                Case 1
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    'Load Picture
                    Pic_AC1Chiller.Visible = True
                    'Compressor Type--Tonnage 
                    txt_Chiller2.Visible = False
                    txt_Chiller3.Visible = False
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    ' Example: compressor "Centrifugal" with 500 tons shows "#1 - Centrifugal:500
                    ' Tons".
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"

                ' From two chillers up, each chiller's kW/Ton label is shown with its FLE value
                ' only when its own flag is exactly "Yes", and hidden otherwise. Chiller labels
                ' numbered above NC are hidden.
                Case 2 'NC=2
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    If FLE_YN2 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon2.Visible = False
                    End If
                    'Load Picture
                    Pic_AC2Chillers.Visible = True
                    ' Hides only the labels for chillers 3 to 5, since chillers 1 and 2 are filled
                    ' below.
                    txt_Chiller3.Visible = False
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    'Compressor Type--Tonnage 
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons"


                Case 3 'NC=3
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    If FLE_YN2 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon2.Visible = False
                    End If
                    If FLE_YN3 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon3.Visible = False
                    End If
                    'Load Chiller Picture
                    Pic_AC3Chillers.Visible = True
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons"
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons"

                Case 4 'NC=4
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    If FLE_YN2 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon2.Visible = False
                    End If
                    If FLE_YN3 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon3.Visible = False
                    End If
                    If FLE_YN4 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = FLE4 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon4.Visible = False
                    End If
                    'Load Chiller Picture
                    Pic_AC4Chillers.Visible = True
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons"
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons"
                    txt_Chiller4.Text = "#4 - " & Compressor4 & ":" & Capacity4 & " Tons"


                ' With five chillers every label is used, so none of the chiller text boxes is
                ' hidden.
                Case 5 'NC=5
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    If FLE_YN2 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon2.Visible = False
                    End If
                    If FLE_YN3 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon3.Visible = False
                    End If
                    If FLE_YN4 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = FLE4 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon4.Visible = False
                    End If
                    If FLE_YN5 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon5.Visible = True
                        txt_kWTon5.Text = FLE5 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon5.Visible = False
                    End If
                    'Load Chiller Picture
                    Pic_AC5Chillers.Visible = True
                    ' Labels are written after the picture is made visible. Both happen inside the
                    ' Load handler, so the order does not matter to the user.
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons"
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons"
                    txt_Chiller4.Text = "#4 - " & Compressor4 & ":" & Capacity4 & " Tons"
                    txt_Chiller5.Text = "#5 - " & Compressor5 & ":" & Capacity5 & " Tons"


            End Select 'End of determing chiller #

        ElseIf CoolType = "Water-Cooled" Then
            ''Free Cooling
            If FreeCool_YN = "Yes" Then 'Have free cooling
                ' Free cooling is reported only for water-cooled plants. FreeCool_YN also selects
                ' the FC variant of the picture in each chiller case below.
                txt_FreeCool.Text = "Free Cooling: Yes "
            Else 'No free cooling 
                txt_FreeCool.Text = "Free Cooling: NO "
            End If
            'Load Pump motor size 
            'Condenser Water Pump I Motor Size: 
            If CWPumpMotorSize = 0 Then 'SIZED
                ' Same sizing rule as the chilled-water pump, using condenser flow and efficiency.
                ' Example: 1000 total tons at 3.0 GPM/Ton, 75% efficiency and NC = 2 give
                ' 1000*3*30/3960/0.75/2 ≈ 15.15, which GetPumpHP raises to 20. The zero marker is
                ' again replaced by the stored result.
                CWPumpMotorSize = (Capacity(0) + Capacity(1) + Capacity(2) + Capacity(3) + Capacity(4)) * CWPumpFlow * 30 / 3960 / (CWPumpEff / 100) / NC
                CWPumpMotorSize = GetPumpHP(CWPumpMotorSize)
                txt_CWPumpHP.Text = CWPumpMotorSize & " HP"
            Else 'ENTERED
                ' An entered condenser pump size is displayed unrounded, matching the
                ' chilled-water pump behaviour.
                txt_CWPumpHP.Text = CWPumpMotorSize & " HP"
            End If
            ''Choose chiller numbers
            Select Case NC
                ' Chiller 1's kW/Ton label is only ever hidden here, never made visible, so with
                ' "Yes" it depends on its designer visibility.
                Case 1
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    txt_Chiller2.Visible = False
                    txt_Chiller3.Visible = False
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    ' Both tower-count branches show the same single-tower picture, so for one
                    ' chiller only the free-cooling flag changes the image.
                    If FreeCool_YN = "Yes" Then
                        If TowerNum = 1 Then
                            Pic_FC1Chiller_1Tower.Visible = True
                        Else
                            Pic_FC1Chiller_1Tower.Visible = True
                        End If
                    Else
                        If TowerNum = 1 Then
                            Pic_1Chiller_1Tower.Visible = True
                        Else
                            Pic_1Chiller_1Tower.Visible = True
                        End If
                    End If
                Case 2 'NC=2
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    If FLE_YN2 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon2.Visible = False
                    End If
                    txt_Chiller3.Visible = False
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons"
                    If FreeCool_YN = "Yes" Then
                        ' Only TowerNum = 1 selects the one-tower picture. Any other count,
                        ' including 0 or more than 2, selects the two-tower picture.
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
                ' Same pattern as two chillers: per-chiller kW/Ton flags, labels 4 and 5 hidden,
                ' and a picture chosen by free cooling and tower count.
                Case 3 'NC=3
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    If FLE_YN2 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon2.Visible = False
                    End If
                    If FLE_YN3 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon3.Visible = False
                    End If
                    txt_Chiller4.Visible = False
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons"
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons"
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
                ' Only chiller 5's label is hidden. The picture choice follows the same TowerNum =
                ' 1 versus any-other-count rule.
                Case 4 'NC=4
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    If FLE_YN2 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon2.Visible = False
                    End If
                    If FLE_YN3 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon3.Visible = False
                    End If
                    If FLE_YN4 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = FLE4 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon4.Visible = False
                    End If
                    txt_Chiller5.Visible = False
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons"
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons"
                    txt_Chiller4.Text = "#4 - " & Compressor4 & ":" & Capacity4 & " Tons"
                    If FreeCool_YN = "Yes" Then
                        If TowerNum = 1 Then
                            Pic_FC4Chillers_1Tower.Visible = True
                        Else
                            Pic_FC4Chillers_2Towers.Visible = True
                        End If
                    Else
                        If TowerNum = 1 Then
                            Pic_4Chillers_1Tower.Visible = True
                        Else
                            Pic_4Chillers_2Towers.Visible = True
                        End If
                    End If
                ' All five chiller labels are filled. The four picture variants again depend only
                ' on FreeCool_YN being "Yes" and TowerNum being 1.
                Case 5 'NC=5
                    If FLE_YN1 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon1.Visible = True
                        txt_kWTon1.Text = FLE1 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon1.Visible = False
                    End If
                    If FLE_YN2 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon2.Visible = True
                        txt_kWTon2.Text = FLE2 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon2.Visible = False
                    End If
                    If FLE_YN3 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon3.Visible = True
                        txt_kWTon3.Text = FLE3 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon3.Visible = False
                    End If
                    If FLE_YN4 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon4.Visible = True
                        txt_kWTon4.Text = FLE4 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon4.Visible = False
                    End If
                    If FLE_YN5 = "Yes" Then
                        'Load kW/Ton
                        txt_kWTon5.Visible = True
                        txt_kWTon5.Text = FLE5 & " kW/Ton Full Load"
                    Else
                        'Load kW/Ton
                        txt_kWTon5.Visible = False
                    End If
                    ''Compressor Type--Tonnage 
                    txt_Chiller1.Text = "#1 - " & Compressor1 & ":" & Capacity1 & " Tons"
                    txt_Chiller2.Text = "#2 - " & Compressor2 & ":" & Capacity2 & " Tons"
                    txt_Chiller3.Text = "#3 - " & Compressor3 & ":" & Capacity3 & " Tons"
                    txt_Chiller4.Text = "#4 - " & Compressor4 & ":" & Capacity4 & " Tons"
                    txt_Chiller5.Text = "#5 - " & Compressor5 & ":" & Capacity5 & " Tons"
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
    ''' Hides and then disposes the form. After this the instance cannot be shown again, and a
    ''' caller must create a new one, which reruns Load with the already-stored pump sizes.
    ''' </summary>
    Private Sub cmd_HideSystemGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_HideSystemGraphic.Click
        Me.Hide()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Rounds a computed motor size up to the next value in a fixed table of standard sizes. It
    ''' scans adjacent pairs and returns the upper value of the first pair that strictly brackets
    ''' the input. An input equal to a table value, at or below 0.5, or at or above 200 is returned
    ''' unchanged. Examples: 12.99 gives 15, 15 gives 15, and 250 gives 250. The return type is
    ''' Object because no As clause is given.
    ''' </summary>
    Private Function GetPumpHP(ByVal PumpMotorSizeTemp As Single)

        ' Twenty-one sizes at indices 0 to 20. The scan assumes they are in ascending order, so a
        ' value inserted out of order would break the bracketing.
        Dim Static_pumpmotorLimits() = New Object(20) {0.5, 1, 1.5, 2, 3, 5, 7.5, 10, 15, 20, 25, 30, 40, 50, 60, 75, 100, 125, 150, 175, 200}

        Dim Dynamic_PumpMotorSize As Object
        Dim Counter As Single

        Dynamic_PumpMotorSize = PumpMotorSizeTemp
        Counter = 0

        ' Stops at 19 so that Counter + 1 reaches at most index 20 and stays inside the table.
        Do While Counter < 20
            ' Both comparisons are strict, which is why exact table values and out-of-range inputs
            ' never match and pass through unchanged.
            If ((Dynamic_PumpMotorSize > Static_pumpmotorLimits(Counter)) And (Dynamic_PumpMotorSize < Static_pumpmotorLimits(Counter + 1))) Then
                Dynamic_PumpMotorSize = Static_pumpmotorLimits(Counter + 1)
                Exit Do
            End If
            Counter = Counter + 1
        Loop

        ' Assigning to the function name sets the return value, which is either the original input
        ' or the matched table entry.
        GetPumpHP = Dynamic_PumpMotorSize

    End Function

    ''' <summary>
    ''' The Paint handler does no drawing. Everything the user sees comes from the controls
    ''' configured in Load.
    ''' </summary>
    Private Sub frm_SystemGraphic_Paint1(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub
End Class
