''' <summary>
''' Simulates a cooling tower over the 8760 hours of a year as soon as the form loads. For each hour
''' the system runs, it works out a water-flow ratio, a range and a target approach from chiller
''' loads, chiller power and settings in Variables. It then searches a regression model for the fan
''' fraction that meets that approach and turns it into tower kW and a condenser water temperature.
''' The hourly arrays in Variables are filled first, then exported to a text file, then binned by
''' wet bulb, so that order must hold. The Old_ bins are refreshed only while
''' frm_SavingsMeasuresVisited_YN is not "Yes", which keeps them as the baseline.
''' </summary>
Public Class frm_CallTower_V21
    ''' <summary>
    ''' Form-level loop counter, shared by GetWeightedAverageChillerLoad and GetRange.
    ''' </summary>
    Dim Chiller As Integer
    Dim DeltaCWT_required As Single
    ''' <summary>
    ''' Loop and index variable for the wet-bulb bins, which run from 30 to 120.
    ''' </summary>
    Dim BinNum As Integer
    Dim OldITD As Single
    Dim NewITD As Single
    Dim NDuty As Single
    Dim DeltaCWT As Single
    Dim CWT_into_Chiller(16) As Single
    Dim BinNumNew As Integer
    Dim Approach As Single
    Dim FreeCoolingNow As Boolean
    ''' <summary>
    ''' Runs the whole annual tower calculation once each time the form loads.
    ''' </summary>
    Private Sub frm_CallTower_V21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TowerAlgorithm_V21()

    End Sub
    Private Sub TowerAlgorithm_V21()
        Dim Approach As Single
        Dim Range As Single
        Dim PercentWaterFlow As Single
        ' Lowest condenser water temperature allowed to the chillers; GetApproach raises the
        ' approach so the supply never drops below it.
        Dim TMinToChillers As Single = 60
        Dim j As Integer
        Dim PercentFanPower As Single
        For j = 1 To 8760
            ' Clears every hour so that hours where the system is off stay at zero in the export
            ' and the bins.
            Variables.TowerOperationHourly(j) = 0
            Variables.TowerPowerHourly(j) = 0
            Variables.CWT_Hourly(j) = 0
        Next

        Variables.Hours_CWT_NotMet = 0
        For j = 1 To 8760
            ' Only hours flagged 1 in SystemOperationAnnual are simulated; all other hours stay
            ' off with zero power.
            If Variables.SystemOperationAnnual(j) = 1 Then
                If j = 4404 Then
                    Variables.TowerPowerHourly(j) = 0
                End If
                If j = 4908 Then
                    Variables.TowerPowerHourly(j) = 0
                End If
                Dim WetBulb As Single = Variables.WetBulbHourly(j)
                ' The order matters: flow and range feed the fan search, and GetPercentFanPower
                ' also writes CWT_Hourly for this hour.
                PercentWaterFlow = GetPercentWaterFlow(j)
                Range = GetRange(WetBulb, j)
                Approach = GetApproach(WetBulb, TMinToChillers)
                PercentFanPower = GetPercentFanPower(WetBulb, PercentWaterFlow, Range, Approach, j)
                Variables.TowerOperationHourly(j) = 1
                ' Example: 20 HP per fan, 2 fans, 1 tower and a fraction of 0.5 give 20 × 2 × 1 ×
                ' 0.746 × 0.5 = 14.92 kW.
                Variables.TowerPowerHourly(j) = Variables.FanHP * Variables.FanNum * Variables.TowerNum * 0.746 * PercentFanPower
            End If
        Next


        'Export tower 8760 load profile
        ExportTower8760LoadProfileToTextFile()

        'Put tower on-off and tower power in bins
        For BinNum = 30 To 120
            ' Only bins 30 to 120 are cleared and filled.
            Variables.Tower_Hours(BinNum) = 0
            Variables.Tower_Energy(BinNum) = 0
            ' The baseline bins are reset only before the savings-measures form has been visited,
            ' so later runs do not overwrite them.
            If Variables.frm_SavingsMeasuresVisited_YN <> "Yes" Then
                Variables.Old_Tower_Hours(BinNum) = 0
                Variables.Old_Tower_Energy(BinNum) = 0
            End If
        Next

        For j = 1 To 8760
            If Variables.TowerOperationHourly(j) = 1 Then
                ' Wet bulbs below 30 fold into bin 30. Others round to the nearest whole degree
                ' with Math.Round's default to-even rule, so 72.5 goes to bin 72 and 73.5 to bin
                ' 74.
                If Variables.WetBulbHourly(j) < 30 Then
                    BinNum = 30
                Else
                    BinNum = Math.Round(Variables.WetBulbHourly(j), 0)
                End If

                Variables.Tower_Hours(BinNum) = Variables.Tower_Hours(BinNum) + 1
                Variables.Tower_Energy(BinNum) = Variables.Tower_Energy(BinNum) + Variables.TowerPowerHourly(j)
            End If
        Next

        For BinNum = 30 To 120
            If Variables.frm_SavingsMeasuresVisited_YN <> "Yes" Then
                ' Copies this run into the baseline, under the same visited-form condition as the
                ' reset above.
                Variables.Old_Tower_Hours(BinNum) = Variables.Tower_Hours(BinNum)
                Variables.Old_Tower_Energy(BinNum) = Variables.Tower_Energy(BinNum)
            End If
        Next
        Variables.CalculateIterateCount = 1
    End Sub
    ''' <summary>
    ''' Tries 21 fan fractions, from 0 to 1.0 in steps of 0.05 (DeltaTCT). For each one, a
    ''' polynomial in the fraction, the flow ratio, the wet bulb and the range gives TApproach plus
    ''' TRange. The fraction whose modelled approach is closest to DesiredApproach is kept, then
    ''' adjusted for tower type. IterateFlagT selects between two coefficient sets.
    ''' </summary>
    Private Function GetPercentFanPower(ByVal TWetBulb As Single, ByVal PercentWaterFlow As Single, ByVal Range As Single, ByVal DesiredApproach As Single, ByVal j As Integer)
        Dim ModelApproach As Single
        Dim ApproachDiff As Single
        Dim PercentFanPowerForMinDiff As Single = 0
        Dim MinApproachDiff As Single = 1000
        Dim Counter As Single
        Dim FreeCoolingDeltaTemp As Single = 0
        Dim DeltaTCT As Single = 0.05
        Dim TApproach As Single
        Dim TRange As Single
        Dim IterateFlagT As String = "X"
        For Counter = 0 To 20
            If IterateFlagT = "X" Then
                TApproach = -2.1985908408527 + (-24.3108065555106 * FreeCoolingDeltaTemp) + 21.9333667825398 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp _
    + (-4.94979078884808 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp) _
    + 14.6788552214526 * PercentWaterFlow + (-15.4612468065777 * FreeCoolingDeltaTemp * PercentWaterFlow) _
    + 2.83753688605444 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp * PercentWaterFlow _
    + 10.0023162199558 * PercentWaterFlow * PercentWaterFlow _
    + 2.70780345372045 * FreeCoolingDeltaTemp * PercentWaterFlow * PercentWaterFlow _
    + (-5.91993527180418 * PercentWaterFlow * PercentWaterFlow * PercentWaterFlow) _
    + 0.194222288920726 * TWetBulb + 0.142543400927955 * FreeCoolingDeltaTemp * TWetBulb _
    + (-0.0818947291400898 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp * TWetBulb) _
    + -0.169584760441541 * PercentWaterFlow * TWetBulb _
    + 0.0186741309635284 * FreeCoolingDeltaTemp * PercentWaterFlow * TWetBulb _
    + 0.0536824177590012 * PercentWaterFlow * PercentWaterFlow * TWetBulb _
    + (-0.00375848174056975 * TWetBulb * TWetBulb) + 0.000623763881051551 * FreeCoolingDeltaTemp * TWetBulb * TWetBulb _
    + -0.000709769430542879 * PercentWaterFlow * TWetBulb * TWetBulb _
    + 0.0000234697776728891 * TWetBulb * TWetBulb * TWetBulb _
    + 2.45541543720225 * Range + -0.607566456611435 * FreeCoolingDeltaTemp * Range _
    + 0.117339576910507 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp * Range

                TRange = 1.64648551160799 * PercentWaterFlow * Range _
    + (-0.135898905926974 * FreeCoolingDeltaTemp * PercentWaterFlow * Range) _
    + (-0.152577581866506 * PercentWaterFlow * PercentWaterFlow * Range) _
    + (-0.034055419164321 * TWetBulb * Range) _
    + (0.00274052705314173 * FreeCoolingDeltaTemp * TWetBulb * Range) _
    + (-0.00442366885652332 * PercentWaterFlow * TWetBulb * Range) _
    + 0.0000687098236486247 * TWetBulb * TWetBulb * Range _
    + (-0.0416435261408276 * Range * Range) _
    + (0.00263481599534274 * FreeCoolingDeltaTemp * Range * Range) _
    + (-0.010325259545311 * PercentWaterFlow * Range * Range) _
    + (0.000356999078067433 * TWetBulb * Range * Range) _
    + (0.000249188476685273 * Range * Range * Range)

            Else
                TApproach = -4.48760943345722 + (0.741749875850003 * FreeCoolingDeltaTemp) + 1.74679844252553 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp _
               + (-0.397320959632943 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp) + 19.5106208955792 * PercentWaterFlow _
               + (-9.79489761472574 * FreeCoolingDeltaTemp * PercentWaterFlow) _
               + 1.96690857354709 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp * PercentWaterFlow _
               + (-1.40803729637148 * PercentWaterFlow * PercentWaterFlow) _
               + 0.633867141219563 * FreeCoolingDeltaTemp * PercentWaterFlow * PercentWaterFlow _
               + (-0.517255742412696 * PercentWaterFlow * PercentWaterFlow * PercentWaterFlow) _
               + 0.0546335532842876 * TWetBulb + 0.0468060318806566 * FreeCoolingDeltaTemp * TWetBulb _
               + (-0.0244033403339062 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp * TWetBulb) _
               + -0.267365212754448 * PercentWaterFlow * TWetBulb _
               + 0.0385664546399435 * FreeCoolingDeltaTemp * PercentWaterFlow * TWetBulb _
               + 0.037765628073743 * PercentWaterFlow * PercentWaterFlow * TWetBulb _
               + (-0.000928698541521428 * TWetBulb * TWetBulb) _
               + (-0.000122211107650076 * FreeCoolingDeltaTemp * TWetBulb * TWetBulb) _
               + (0.000682937021895334 * PercentWaterFlow * TWetBulb * TWetBulb) _
               + 0.00000679217734960548 * TWetBulb * TWetBulb * TWetBulb _
               + 1.47274732178792 * Range + -0.869303590626237 * FreeCoolingDeltaTemp * Range _
               + 0.149995781695274 * FreeCoolingDeltaTemp * FreeCoolingDeltaTemp * Range

                TRange = 2.4548219494635 * PercentWaterFlow * Range _
                  + (-0.161092120908292 * FreeCoolingDeltaTemp * PercentWaterFlow * Range) _
                  + (-0.0830303891087807 * PercentWaterFlow * PercentWaterFlow * Range) _
                  + (-0.0251101427687245 * TWetBulb * Range) _
                  + (0.00430042875730149 * FreeCoolingDeltaTemp * TWetBulb * Range) _
                  + (-0.013969370453107 * PercentWaterFlow * TWetBulb * Range) _
                  + 0.0000961711825879379 * TWetBulb * TWetBulb * Range _
                  + (-0.0251558254472348 * Range * Range) _
                  + (0.0077094706621763 * FreeCoolingDeltaTemp * Range * Range) _
                  + (-0.0173842428341529 * PercentWaterFlow * Range * Range) _
                  + (0.000244578460749651 * TWetBulb * Range * Range) _
                  + (0.000123026859143619 * Range * Range * Range)
            End If

            ModelApproach = TApproach + TRange
            ApproachDiff = Math.Abs(ModelApproach - DesiredApproach)

            ' Counter = 0 forces the first candidate to be taken. Because the test is strict, a
            ' tie keeps the lower fraction.
            If ApproachDiff < MinApproachDiff Or Counter = 0 Then
                MinApproachDiff = ApproachDiff
                PercentFanPowerForMinDiff = FreeCoolingDeltaTemp
            End If

            FreeCoolingDeltaTemp = FreeCoolingDeltaTemp + DeltaTCT
        Next

        ' Converts the raw fraction into a power fraction for the tower type; the "not met" test
        ' below uses this adjusted value.
        PercentFanPowerForMinDiff = ModifyPercentFanPower(PercentFanPowerForMinDiff)
        ' A zero range (no chiller load) means no heat to reject, so the fan is forced off.
        If Range = 0 Then
            PercentFanPowerForMinDiff = 0
        End If

        ' A fraction of 1 or more means the fan is at or past full power without meeting the
        ' approach. The residual error is then added to the supply temperature, capped at 150, and
        ' the hour is counted as not met. Example: a wet bulb of 75, an approach of 7 and a
        ' residual of 2 give 84.
        If PercentFanPowerForMinDiff >= 1 Then
            Variables.CWT_Hourly(j) = Variables.WetBulbHourly(j) + MinApproachDiff + DesiredApproach
            If Variables.CWT_Hourly(j) > 150 Then
                Variables.CWT_Hourly(j) = 150
            End If
            Variables.Hours_CWT_NotMet = Variables.Hours_CWT_NotMet + 1
        Else
            Variables.CWT_Hourly(j) = Variables.WetBulbHourly(j) + DesiredApproach
        End If
        Return PercentFanPowerForMinDiff
    End Function
    ''' <summary>
    ''' Ratio of condenser flow to tower capacity, CWPumpFlow × total chiller tons / (3 × tower tons
    ''' × tower count). With variable flow it is scaled by the hour's load fraction, and it is then
    ''' clamped to between 0.5 and 2. Example: 3 × 1000 / (3 × 1000 × 1) = 1.0; at 40% load with
    ''' variable flow this becomes 0.4, which is raised to 0.5.
    ''' </summary>
    Private Function GetPercentWaterFlow(ByVal j As Integer)
        Dim ChillerTonnageTotal As Single
        Dim DeltaCWT_required As Single
        Dim WtAvgPercentLoad As Single
        ChillerTonnageTotal = GetChillerTonnageTotal()
        DeltaCWT_required = Variables.CWPumpFlow * ChillerTonnageTotal / (3 * Variables.TowerTonnage * Variables.TowerNum)
        If Variables.CWVariable_YN = "Yes" Then
            WtAvgPercentLoad = GetWeightedAverageChillerLoad(j) / ChillerTonnageTotal
            DeltaCWT_required = DeltaCWT_required * WtAvgPercentLoad
        End If

        If DeltaCWT_required < 0.5 Then
            DeltaCWT_required = 0.5
        End If
        If DeltaCWT_required > 2 Then
            DeltaCWT_required = 2
        End If
        Return DeltaCWT_required
    End Function
    ''' <summary>
    ''' Sums each chiller's hourly load percent ÷ 100 × its capacity, giving the tons being served.
    ''' Example: 500-ton chillers at 80% and 0% give 400.
    ''' </summary>
    Private Function GetWeightedAverageChillerLoad(ByVal j As Integer)

        GetWeightedAverageChillerLoad = 0.0
        For Chiller = 0 To Variables.NC - 1
            GetWeightedAverageChillerLoad = GetWeightedAverageChillerLoad + Variables.ChillerHourlyLoad(Chiller, j) / 100 * Variables.Capacity(Chiller)
        Next
    End Function
    ''' <summary>
    ''' The range is (load fraction + kWperTon × 3413 / 12000) / flow term × 24. The flow term is
    ''' CWPumpFlow for constant flow; for variable flow it is CWPumpFlow × the load fraction, with
    ''' the load fraction floored at 0.5. Example, constant flow: a load of 0.8, 0.6 kW/ton and a
    ''' CWPumpFlow of 3 give (0.8 + 0.17065) / 3 × 24 ≈ 7.77.
    ''' </summary>
    Private Function GetRange(ByVal TWetBulb As Single, ByVal j As Integer)
        Dim kWperTon As Single
        Dim ChillerTonTotal As Single = GetChillerTonnageTotal()
        Dim WtAvgPercentLoad As Single = GetWeightedAverageChillerLoad(j) / ChillerTonTotal
        Dim DeltaCWT_required As Single = Variables.CWPumpFlow * ChillerTonTotal / (3 * Variables.TowerTonnage * Variables.TowerNum)
        For Chiller = 0 To Variables.NC - 1
            ' Total chiller kW for the hour divided by total capacity, so this is kW per ton of
            ' installed capacity rather than of the load served.
            kWperTon = kWperTon + Variables.ChillerHourlyPower(Chiller, j) / ChillerTonTotal
        Next

        If WtAvgPercentLoad <> 0 Then
            If Variables.CWVariable_YN = "Yes" Then
                DeltaCWT_required = DeltaCWT_required * WtAvgPercentLoad

                If WtAvgPercentLoad < 0.5 Then
                    GetRange = (1 * WtAvgPercentLoad + kWperTon * 3413 / 12000) / (Variables.CWPumpFlow * 0.5) * 24
                Else
                    GetRange = (1 * WtAvgPercentLoad + kWperTon * 3413 / 12000) / (Variables.CWPumpFlow * WtAvgPercentLoad) * 24
                End If
            ElseIf Variables.CWVariable_YN = "No" Then
                GetRange = (1 * WtAvgPercentLoad + kWperTon * 3413 / 12000) / Variables.CWPumpFlow * 24
            End If

            ' Unlike GetPercentWaterFlow, this ratio is not clamped here. Above 2, the range is
            ' scaled by ratio / 2.
            If DeltaCWT_required > 2 Then
                GetRange = (GetRange * DeltaCWT_required) / 2
            End If
        Else
            ' With no load the range is 0, which makes GetPercentFanPower force the fan off.
            GetRange = 0
        End If
    End Function
    ''' <summary>
    ''' Total installed capacity over the NC chillers, using a local counter rather than the
    ''' form-level one.
    ''' </summary>
    Private Function GetChillerTonnageTotal()
        Dim Chiller As Integer
        Dim ChillerTonnageTotal As Single = 0
        For Chiller = 0 To Variables.NC - 1
            ChillerTonnageTotal = ChillerTonnageTotal + Variables.Capacity(Chiller)
        Next
        GetChillerTonnageTotal = ChillerTonnageTotal
    End Function
    ''' <summary>
    ''' Cube root via exp(ln(x) / 3), for example 0.125 → 0.5. Zero and negative inputs are returned
    ''' unchanged because the logarithm needs a positive argument.
    ''' </summary>
    Private Function GetCubeRoot(ByVal Number As Single)
        If Number > 0 Then
            GetCubeRoot = Math.Exp(Math.Log(Number) / 3)
        Else
            GetCubeRoot = Number
        End If
    End Function
    Private Function ModifyPercentFanPower(ByVal PercentFanPower As Single)
        Dim ModFanPower As Single = PercentFanPower
        ' Single-speed towers take the cube root of the search result.
        If Variables.TowerType = "1-Cell With 1-Speed Motor" Or Variables.TowerType = "2-Cell With 1-Speed Motors" Or Variables.TowerType = "3-Cell With 1-Speed Motors" Then
            ModFanPower = GetCubeRoot(ModFanPower)
        ElseIf Variables.TowerType = "1-Cell With 2-Speed Motor" Or Variables.TowerType = "2-Cell With 2-Speed Motors" Or Variables.TowerType = "3-Cell With 2-Speed Motors" Then
            ' Two-speed towers take the cube root, then apply 0.25x up to 0.5 and 1.75x − 0.75
            ' above it. Both pieces give 0.125 at 0.5 and 1.0 at 1. Example: 0.8 → 0.65.
            ModFanPower = GetCubeRoot(ModFanPower)
            Dim ModFanPowerSpeedAdjMin As Single = ModFanPower * 0.25
            If ModFanPower > 0.5 Then
                ModFanPowerSpeedAdjMin = 1.75 * ModFanPower - (3 * 0.25)
            End If
            ModFanPower = ModFanPowerSpeedAdjMin
        ElseIf Variables.TowerType = "Tower With Variable Speed Motor(s)" Then
            Dim Units As Single = 1
            ' A cubic in percent (x × 100). Example: at x = 0.5 it gives 0.868, so the result is
            ' 0.5 / 0.868 ≈ 0.576. At x = 1 it gives 0.9547, so the result is about 1.047 and the
            ' hour counts as not met. Tower types not listed here pass through unchanged.
            Dim MinPowerFraction As Single = (50.87 + 1.283 * ModFanPower * 100 - 0.0142 * ModFanPower * 100 * ModFanPower * 100 + 0.0000583 * ModFanPower * 100 * ModFanPower * 100 * ModFanPower * 100) / 100
            ModFanPower = ModFanPower / (MinPowerFraction * Units)
        End If
        Return ModFanPower
    End Function
    ''' <summary>
    ''' Chooses the target approach in priority order: free cooling, a fixed CWT, a floor at
    ''' TminToChillers, a ceiling at 110, and otherwise CWT_Follow.
    ''' </summary>
    Private Function GetApproach(ByVal TWetBulb As Single, ByVal TminToChillers As Single)
        Dim Approach As Single
        ' Stored in Variables on every call, so other code reading FCTemp sees the latest computed
        ' value.
        Variables.FCTemp = Variables.CHWT - Variables.HEXTemp - 10
        If Variables.FreeCool_YN = "Yes" And TWetBulb <= Variables.FCTemp Then
            Approach = Variables.CHWT - Variables.HEXTemp - 10 - TWetBulb
        ElseIf Variables.CWT_YN = "Yes" Then
            Approach = Variables.CWT - TWetBulb
        ElseIf TWetBulb < TminToChillers - Variables.CWT_Follow Then
            Approach = TminToChillers - TWetBulb
        ElseIf TWetBulb + Variables.CWT_Follow > 110 Then
            Approach = 110 - TWetBulb
            If Approach <= 0 Then
                Approach = 1
            End If
        Else
            Approach = Variables.CWT_Follow
        End If

        Return Approach
    End Function
    ''' <summary>
    ''' Writes one CSV row per hour to OUTPUTDATA under the current directory: hour, wet bulb,
    ''' system operation flag, tower kW and CWT. It must run after the hourly loop has filled those
    ''' arrays.
    ''' </summary>
    Private Sub ExportTower8760LoadProfileToTextFile()
        Dim OutFileName As String = "OUTTOWER8760LOADPROFILE"
        Dim PathName As String = System.IO.Directory.GetCurrentDirectory
        Try
            Using outputfile As New System.IO.StreamWriter(PathName & "\OUTPUTDATA\" & OutFileName & ".TXT")
                outputfile.WriteLine("********** frm_Input *******************************")
                outputfile.WriteLine("********** fra_Basics ******************************")
                outputfile.WriteLine("Hour,WetBulb TemperatureTower On,Tower Power (kW)Actual CWT (F)")

                For j As Integer = 1 To 8760
                    outputfile.WriteLine(j & "," & Variables.WetBulbHourly(j) & "," & Variables.SystemOperationAnnual(j) & "," & Variables.TowerPowerHourly(j) & "," & Variables.CWT_Hourly(j))
                Next j
            End Using
        Catch Ex As Exception
            ' Any failure, including a missing folder, only shows this message, and the binning
            ' that follows still runs.
            MsgBox("File write error.  Verify that the OUTTOWER8760LOADPROFILE.TXT file is not in use.")
        End Try
    End Sub

End Class
