''' <summary>
''' Sizes the chilled-water pump motor, and for water-cooled plants the condenser-water pump motor,
''' when no size is already set. It then derives each chiller's constant-speed and variable-speed
''' pump power at eleven load steps. Those powers are multiplied by Pump_Hours for each chiller and
''' step, and summed into per-chiller and system energy totals in the shared Variables module, so
''' Pump_Hours and the sizing inputs must be filled before this form loads. GetPumpHP raises a
''' computed size to the next listed motor size.
''' </summary>
Public Class frm_CallPump

    ''' <summary>
    ''' Share of full pump power drawn by a variable-speed pump at the current load step; it never
    ''' drops below 0.31, so steps 0 through 5 cost the same.
    ''' </summary>
    Dim VSDMult As Single
    ''' <summary>
    ''' Class-level loop indexes reused by every loop in the Load handler.
    ''' </summary>
    Dim Chiller As Integer
    Dim LoadNum As Integer

    Private Sub frm_CallPump_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'check size of pumps and primary/secondary design

        If Variables.CHWPumpMotorSize = 0 Then
            ' Sum of the five capacity entries times flow, times 30 and divided by 3960, then
            ' grossed up by pump efficiency and split across NC chillers. Example: capacities
            ' totalling 500, flow 2.4, efficiency 70 and NC 2 give 500*2.4*30/3960/0.7/2 = 6.49,
            ' which GetPumpHP raises to 7.5.
            Variables.CHWPumpMotorSize = ((Variables.Capacity(0) + Variables.Capacity(1) + Variables.Capacity(2) + Variables.Capacity(3) + Variables.Capacity(4)) * (Variables.CHWPumpFlow) * 30) / 3960 / (Variables.CHWPumpEff / 100) / Variables.NC
            'see if pump motor needs to even up to 1 hp
            'changed for vfd's
            Variables.CHWPumpMotorSize = GetPumpHP(Variables.CHWPumpMotorSize)
        End If

        If Variables.CoolType = "Water-Cooled" Then
            ' Only water-cooled plants size a condenser pump; for other cooling types the
            ' condenser energy totals below stay zero.
            If Variables.CWPumpMotorSize = 0 Then
                Variables.CWPumpMotorSize = ((Variables.Capacity(0) + Variables.Capacity(1) + Variables.Capacity(2) + Variables.Capacity(3) + Variables.Capacity(4)) * (Variables.CWPumpFlow) * 30) / 3960 / (Variables.CWPumpEff / 100) / Variables.NC
                'see if pump motor needs to even up to 1 hp
                Variables.CWPumpMotorSize = GetPumpHP(Variables.CWPumpMotorSize)
            End If
        End If

        'base values on percent of full load per 10% increments
        'VSDMult is based on percent chart of VSD power usage
        'IP Units
        'Power = Flow * dP * (0.746 / Eff motor) 
        '*** This is brake horsepower (non-nameplate) ***
        'Formula = (lw*ph)*pf*30/3960

        For Chiller = 0 To (Variables.NC - 1)

            'Now assign pump powers to each load
            For LoadNum = 0 To 10

                If LoadNum = 0 Then VSDMult = 0.31
                If LoadNum = 1 Then VSDMult = 0.31
                If LoadNum = 2 Then VSDMult = 0.31
                If LoadNum = 3 Then VSDMult = 0.31
                If LoadNum = 4 Then VSDMult = 0.31
                If LoadNum = 5 Then VSDMult = 0.31
                If LoadNum = 6 Then VSDMult = 0.41
                If LoadNum = 7 Then VSDMult = 0.52
                If LoadNum = 8 Then VSDMult = 0.66
                If LoadNum = 9 Then VSDMult = 0.81
                If LoadNum = 10 Then VSDMult = 1.02


                'Full pump power 
                Dim Bhp As Double = Variables.CHWPumpMotorSize * 0.746
                ' Power is the same for every chiller and load step: horsepower times 0.746 gives
                ' kilowatts, divided by motor efficiency. Example: 7.5 hp at 90 percent gives
                ' 5.595/0.9 = 6.22, and at step 8 the variable-speed value is 6.22*0.66 = 4.10.
                Variables.CHW_Pump_Power(Chiller, LoadNum) = (Bhp / (Variables.CHWMotorEff / 100))

                Variables.CHW_PumpVSD_Power(Chiller, LoadNum) = Variables.CHW_Pump_Power(Chiller, LoadNum) * (VSDMult)


                If Variables.CoolType = "Water-Cooled" Then

                    Dim BhpCW As Double = Variables.CWPumpMotorSize * 0.746
                    Variables.CW_Pump_Power(Chiller, LoadNum) = (BhpCW / (Variables.CWMotorEff / 100))

                    'Full VSD pump power 
                    Variables.CW_PumpVSD_Power(Chiller, LoadNum) = Variables.CW_Pump_Power(Chiller, LoadNum) * (VSDMult)

                End If
            Next LoadNum
        Next Chiller

        For Chiller = 0 To (Variables.NC - 1)

            ' Totals must be zeroed before the accumulation loop below adds to them; condenser
            ' totals are cleared even when no condenser pump exists.
            Variables.CHW_Pump_Energy_Total(Chiller) = 0
            Variables.CHW_PumpVSD_Energy_Total(Chiller) = 0
            Variables.CW_Pump_Energy_Total(Chiller) = 0
            Variables.CW_PumpVSD_Energy_Total(Chiller) = 0

        Next

        'composite the pump energy by chiller at site and total for the system
        'CHW_pump_energy_total(CH) = CHW_pump_energy(0 thru 10) from loadnumber
        '                          = CHW_pump_power(ch,loadnum) * pump_hours(ch,loadnum)
        'If VSD used then... CHW_PumpVSD_energy_total(CH) = CHW_PumpVSD_power(CH,loadnum) * pump_hours(ch,loadnum)

        For Chiller = 0 To (Variables.NC - 1)

            For LoadNum = 0 To 10

                ' Each chiller's energy is the sum over the eleven steps of power times that
                ' chiller's hours at the step.
                Variables.CHW_Pump_Energy_Total(Chiller) += (Variables.CHW_Pump_Power(Chiller, LoadNum) * Variables.Pump_Hours(Chiller, LoadNum))
                Variables.CHW_PumpVSD_Energy_Total(Chiller) += (Variables.CHW_PumpVSD_Power(Chiller, LoadNum) * Variables.Pump_Hours(Chiller, LoadNum))

                If Variables.CoolType = "Water-Cooled" Then
                    Variables.CW_Pump_Energy_Total(Chiller) += (Variables.CW_Pump_Power(Chiller, LoadNum) * Variables.Pump_Hours(Chiller, LoadNum))
                    Variables.CW_PumpVSD_Energy_Total(Chiller) += (Variables.CW_PumpVSD_Power(Chiller, LoadNum) * Variables.Pump_Hours(Chiller, LoadNum))
                End If

            Next LoadNum

        Next Chiller

        For Chiller = 0 To (Variables.NC - 1)

            ' System totals are cleared inside a chiller loop, so with NC of 0 they and
            ' Pump_Energy keep whatever values they already held.
            Variables.CHW_Pump_Energy_System = 0
            Variables.CHW_PumpVSD_Energy_System = 0
            Variables.CW_Pump_Energy_System = 0
            Variables.CW_PumpVSD_Energy_System = 0

        Next

        For Chiller = 0 To (Variables.NC - 1)

            Variables.CHW_Pump_Energy_System += Variables.CHW_Pump_Energy_Total(Chiller)
            Variables.CHW_PumpVSD_Energy_System += Variables.CHW_PumpVSD_Energy_Total(Chiller)

            If Variables.CoolType = "Water-Cooled" Then
                Variables.CW_Pump_Energy_System += Variables.CW_Pump_Energy_Total(Chiller)
                Variables.CW_PumpVSD_Energy_System += Variables.CW_PumpVSD_Energy_Total(Chiller)
            End If

            'calculate total pump energys
            If Variables.CoolType = "Water-Cooled" Then
                ' Recomputed on each pass; after the last chiller it holds the full system sum.
                Variables.Pump_Energy = Variables.CHW_Pump_Energy_System + Variables.CW_Pump_Energy_System
                Variables.PumpVSD_Energy = Variables.CHW_PumpVSD_Energy_System + Variables.CW_PumpVSD_Energy_System
            Else
                Variables.Pump_Energy = Variables.CHW_Pump_Energy_System
                Variables.PumpVSD_Energy = Variables.CHW_PumpVSD_Energy_System
            End If

        Next

    End Sub
    ''' <summary>
    ''' Returns the next listed motor size when the input lies strictly between two listed sizes,
    ''' for example 6.49 becomes 7.5. Inputs equal to a listed size, below 0.5 or above 200 come
    ''' back unchanged, and the result is returned as Object.
    ''' </summary>
    Private Function GetPumpHP(ByVal PumpMotorSizeTemp As Single)

        Dim HPLevels(20)
        Dim PumpMotorSize As Object
        Dim Counter As Single

        HPLevels(0) = 0.5
        HPLevels(1) = 1
        HPLevels(2) = 1.5
        HPLevels(3) = 2
        HPLevels(4) = 3
        HPLevels(5) = 5
        HPLevels(6) = 7.5
        HPLevels(7) = 10
        HPLevels(8) = 15
        HPLevels(9) = 20
        HPLevels(10) = 25
        HPLevels(11) = 30
        HPLevels(12) = 40
        HPLevels(13) = 50
        HPLevels(14) = 60
        HPLevels(15) = 75
        HPLevels(16) = 100
        HPLevels(17) = 125
        HPLevels(18) = 150
        HPLevels(19) = 175
        HPLevels(20) = 200

        'Find Range
        PumpMotorSize = PumpMotorSizeTemp
        For Counter = 0 To 19 Step 1
            If PumpMotorSize > HPLevels(Counter) And PumpMotorSize < HPLevels(Counter + 1) Then
                PumpMotorSize = HPLevels(Counter + 1)
                Exit For
            End If
        Next

        'return new pump size
        Return PumpMotorSize

    End Function

End Class
