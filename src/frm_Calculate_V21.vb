Imports System.IO
''' <summary>
''' The form has zero opacity, and all of its work happens in the Load handler.
''' </summary>
Public Class frm_Calculate_V21
    ''' <summary>
    ''' Chiller, MonthNum and LoadNum are form fields shared by every method. Loops reassign them
    ''' and SavingsMeasures reads Chiller, so a call that loops over chillers changes the index of
    ''' any caller inside such a loop.
    ''' </summary>
    Dim Chiller As Integer
    Dim MonthNum As Integer
    Dim LoadNum As Integer
    Dim CHWTVar As Single
    Dim CWTBase As Single
    Dim CWT_Water As Single
    Dim OADT_ARI As Single
    Dim OADTVar As Single
    Dim CATBase As Single
    Dim CWT_Air As Single
    Dim MeasureCount As Integer

    ''' <summary>
    ''' Declared without a type, so its elements are Object. It holds 5 chillers by 11 load levels.
    ''' </summary>
    Dim VSDMult(4, 10)
    Dim Refrig_Factor_Current As Single
    Dim Refrig_Factor_Proposed As Single
    Dim RefrigMult(4) As Single

    ''' <summary>
    ''' Thirteen entries: twelve month starts plus the end of the year.
    ''' </summary>
    Dim MonthHourStart(12) As Integer

    ''' <summary>
    ''' Runs the whole calculation when the form loads: monthly hours, capacities, load profile,
    ''' rated and then actual efficiency, hourly power, per-load totals and the export. Each step
    ''' reads arrays filled by the one before it, so the order must stay.
    ''' </summary>
    Private Sub frm_Calculate_V21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This procedure provides initial calculations for the comparison analysis.

        Dim HourNum As Integer

        'Populate the "MonthHour" field using the "SystemOperationMonthly" values.

        'Setup main loop of number of Chillers
        For Chiller = 0 To NC - 1

            'Setup loop of 12 months
            For MonthNum = 0 To 11

                ' Every chiller receives the same monthly hours.
                MonthHour(Chiller, MonthNum) = 0

                'Move inputted number of operational hours from SystemOperationMonthly into MonthHour
                MonthHour(Chiller, MonthNum) = SystemOperationMonthly(MonthNum)

            Next MonthNum

        Next Chiller

        'Calculate the capacity of each chiller at each percent load and place it into "Chiller_Cap"

        'Setup loop of number of chillers
        For Chiller = 0 To NC - 1

            'Setup loop for percent of each chiller capacity
            For LoadNum = 0 To 10

                ' This is the capacity at each tenth of full load, so capacity 500 at LoadNum 3
                ' gives 150.
                Chiller_Cap(Chiller, LoadNum) = (Capacity(Chiller) * LoadNum) / 10

            Next LoadNum

        Next Chiller

        'Call subroutine to populate chiller percent load profiles for the entire year
        AnnualChillerLoadProfile()

        'Call subroutine to populate theoretical (ARI) full load chiller efficiency profiles for the entire year
        AnnualChillerEfficiencyProfileARI()

        'Call subroutine to populate real chiller efficiency profiles for the entire year
        AnnualChillerEfficiencyProfile()

        'Begin each chiller loop by zeroing out several chiller operating characteristic fields.

        'Setup loop of number of chillers
        For Chiller = 0 To NC - 1

            'Zero out hours of operation
            Chiller_Hours_Annual(Chiller) = 0

            'Setup loop of 8,760 hours
            For HourNum = 1 To 8760

                'Zero out chiller hourly power
                ChillerHourlyPower(Chiller, HourNum) = 0

            Next HourNum

            'Setup loop of percent load to get hours, energy and power data for each percent
            For LoadNum = 0 To 10

                'Zero out chiller energy
                Chiller_Energy(Chiller, LoadNum) = 0

                'Zero out chiller operating hours
                Chiller_Hours(Chiller, LoadNum) = 0

                'Zero out pump hours
                Pump_Hours(Chiller, LoadNum) = 0

                'Zero out chiller efficiency
                Chiller_Eff(Chiller, LoadNum) = 0

                'Zero out chiller power
                Chiller_Power(Chiller, LoadNum) = 0

            Next LoadNum

        Next Chiller

        'Set free cooling hours
        'Set FCHours for free cooling hours to zero
        FCHours = 0

        'Setup 0 to NC number of chillers loop
        For Chiller = 0 To NC - 1

            'Calculate chiller hourly power for the entire year.
            'Setup loop of 8,760 hours
            For HourNum = 1 To 8760

                'Determine if free cooling is used and if the wet bulb temperature for the current hour qualifies
                'for free cooling.  If so then set hourly chiller power setting to zero.

                'If is user wants free cooling then
                If FreeCool_YN = "Yes" Then

                    'Calculate FCTemp temperature at which it becomes too warm for free cooling
                    FCTemp = CHWT - HEXTemp - 10

                    'Check each instance of input wetbulb temperature for current hour to see if free cooling temp
                    'is reached or crossed.  Wet bulb temperatures lower than the free cooling temperature indicate
                    'free cooling.
                    If WetBulbHourly(HourNum) <= FCTemp Then

                        'Set chiller hourly power to zero to indicate those instances when free cooling is available.
                        ChillerHourlyPower(Chiller, HourNum) = 0

                    Else
                        'Calculate chiller hourly power for the entire 8,760 hours using the chiller hourly load and
                        'the chiller hourly efficiency.
                        'Formula = ((['Chiller Hourly Load']) / 100) * Capacity * Chiller_Hourly_Eff * 12000 / 1,000,000
                        'This calculation unique to NG Engine which requires btu/hp-hr.
                        If Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR" Then

                            ' Free cooling above zeroes the hours whose wet bulb is at or below
                            ' CHWT - HEXTemp - 10, e.g. 44 - 5 - 10 = 29. Engine chillers divide
                            ' by efficiency: load fraction times capacity times 12000 gives Btu
                            ' per hour, and dividing by 1,000,000 gives millions. Example: 50% of
                            ' 400 at efficiency 1.5 gives 0.5 * 400 / 1.5 * 12000 / 1000000 = 1.6.
                            ' Other chillers multiply instead, so 0.5 * 400 * 0.6 = 120 kW.
                            ChillerHourlyPower(Chiller, HourNum) = ((ChillerHourlyLoad(Chiller, HourNum) / 100) * Capacity(Chiller) / ChillerHourlyEfficiency(Chiller, HourNum) * 12000.0) / 1000000.0

                        Else
                            'If not NG Engine then calculate all other chiller power calculations.
                            'All values and calculations are based on kW.
                            ChillerHourlyPower(Chiller, HourNum) = ((ChillerHourlyLoad(Chiller, HourNum) / 100) * Capacity(Chiller) * ChillerHourlyEfficiency(Chiller, HourNum))

                        End If

                    End If

                Else
                    'Next section of code executes if free cooling is not wanted
                    'Check if chiller is a NG Engine, and if so then calculate hourly power as noted above
                    'using the btu figure of 12000.
                    If Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR" Then

                        ChillerHourlyPower(Chiller, HourNum) = ((ChillerHourlyLoad(Chiller, HourNum) / 100) * Capacity(Chiller) / ChillerHourlyEfficiency(Chiller, HourNum) * 12000.0) / 1000000

                    Else

                        'If not NG Engine then calculate all other chiller power calculations.
                        'All values and calculations are based on kW.
                        ChillerHourlyPower(Chiller, HourNum) = (ChillerHourlyLoad(Chiller, HourNum) / 100) * Capacity(Chiller) * ChillerHourlyEfficiency(Chiller, HourNum)

                    End If
                End If

                'Thus the chiller power has been calculated for each of the 8,760 hours.

            Next HourNum

        Next Chiller

        'Populate additional fields
        'Setup outer loop of chillers
        For Chiller = 0 To NC - 1

            'Setup inner loop of hours (rows)

            For HourNum = 1 To 8760
                'Sum energy at each load for each chiller
                Chiller_Energy(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) = Chiller_Energy(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) + ChillerHourlyPower(Chiller, HourNum)

                'Sum hours, efficiency and power at each load for hours in which the chiller draws power
                If ChillerHourlyPower(Chiller, HourNum) > 0 Then
                    ' Loads are multiples of 10 from 0 to 100, so load / 10 gives bins 0 to 10.
                    Chiller_Hours(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) = Chiller_Hours(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) + 1
                    ' The annual count includes both the powered hours and the operating
                    ' zero-power hours counted below.
                    Chiller_Hours_Annual(Chiller) = Chiller_Hours_Annual(Chiller) + 1
                    Chiller_Eff(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) = Chiller_Eff(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) + ChillerHourlyEfficiency(Chiller, HourNum)
                    Chiller_Power(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) = Chiller_Power(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) + ChillerHourlyPower(Chiller, HourNum)
                End If

                'Count hours in which the system operates without chiller power
                If ChillerHourlyPower(Chiller, HourNum) = 0 And SystemOperationAnnual(HourNum) = 1 Then
                    ' Hours when the system runs but the chiller draws no power, such as
                    ' free-cooling hours, still count toward the hour totals. They add nothing to
                    ' the efficiency and power sums.
                    Chiller_Hours(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) = Chiller_Hours(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) + 1
                    Chiller_Hours_Annual(Chiller) = Chiller_Hours_Annual(Chiller) + 1
                End If

                'Count pump hours at each load
                If ChillerHourlyLoad(Chiller, HourNum) > 0 Then
                    ' Pump hours count every hour with load above zero, free-cooling hours
                    ' included. Bin 0 never receives pump hours.
                    Pump_Hours(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) = Pump_Hours(Chiller, ChillerHourlyLoad(Chiller, HourNum) / 10) + 1
                End If

            Next HourNum

        Next Chiller

        'Average efficiency and power at each load for each chiller
        For Chiller = 0 To NC - 1

            For LoadNum = 0 To 10

                ' Chiller_Hours includes the zero-power operating hours counted above, so those
                ' hours lower these averages. Bins with no hours stay zero instead of being
                ' divided by zero.
                If Chiller_Hours(Chiller, LoadNum) > 0 Then
                    Chiller_Eff(Chiller, LoadNum) = Chiller_Eff(Chiller, LoadNum) / Chiller_Hours(Chiller, LoadNum)
                    Chiller_Power(Chiller, LoadNum) = Chiller_Power(Chiller, LoadNum) / Chiller_Hours(Chiller, LoadNum)
                End If

            Next LoadNum

        Next Chiller

        'Write the hourly load profile to a text file
        ExportChiller8760LoadProfileToTextFile()

    End Sub

    ''' <summary>
    ''' Builds ChillerHourlyLoad for hours 1 to 8760 from the monthly percent-of-time table, using
    ''' loads 0 to 100 in steps of 10. Only hours with SystemOperationAnnual = 1 and a load still at
    ''' zero are filled, and the levels are placed from 100% downward. A 0% hour is written as 0,
    ''' which looks the same as an empty slot.
    ''' </summary>
    Public Sub AnnualChillerLoadProfile()
        'This subroutine generates the annual hourly percent load profile for each chiller.

        'Declare local variables
        Dim Count As Integer
        ' ExeedsQuantity toggles between -1 and 0 to choose whether the next offset is later or
        ' earlier. Count grows only on the later step, so each pair widens the spread by one hour
        ' on each side.
        Dim ExeedsQuantity As Single
        Dim i As Integer
        ' HourCounter is a 1-based offset inside the month. It starts at 12 and steps by 24, so
        ' each level first takes the same hour on successive days. Because 100% is placed first,
        ' the highest loads take offset 12 and the offsets nearest to it.
        Dim HourCounter As Integer
        ' LoadRatio carries the fraction of an hour left at one load level into the next lower
        ' level at the same slot. For example, 0.4 left at 80% plus 3.3 needed at 70% gives 3.7,
        ' so that slot receives 70%. A fraction left at the 0% level is never placed.
        Dim LoadRatio As Single
        Dim MonthHoursTemp(11) As Single

        'Determine the chiller percent load time for each month under the current scenario.
        'This is done by assigning a percent of time at each additional load, up to 100%,
        'based on current input data.

        'Setup loop of chillers to determine if user wants HVAC system to simulate seasonally
        If Hvac_YN = "Yes" Then
            ' The seasonal shares sum to 100 (1 + 5 + 13 + 23 + 26 + 19 + 9 + 3 + 1), so each
            ' month's hours are fully distributed. Without this option, Time must already hold the
            ' shares and they are used as given.
            For Chiller = 0 To NC - 1
                'Setup loop of months
                For MonthNum = 0 To 11
                    Time(Chiller, MonthNum, 0) = 0
                    Time(Chiller, MonthNum, 1) = 0
                    Time(Chiller, MonthNum, 2) = 1
                    Time(Chiller, MonthNum, 3) = 5
                    Time(Chiller, MonthNum, 4) = 13
                    Time(Chiller, MonthNum, 5) = 23
                    Time(Chiller, MonthNum, 6) = 26
                    Time(Chiller, MonthNum, 7) = 19
                    Time(Chiller, MonthNum, 8) = 9
                    Time(Chiller, MonthNum, 9) = 3
                    Time(Chiller, MonthNum, 10) = 1
                Next MonthNum
            Next Chiller

        End If
        'End code block to determine if user wants HVAC system to simulate seasonally

        'Set loop for chillers
        For Chiller = 0 To NC - 1
            'Set loop for month
            For MonthNum = 0 To 11
                'Set first loop for each month for all percentages
                For LoadNum = 0 To 10
                    'Populate required chiller operating data field, ChillerHoursRequiredMonthly, for
                    'each chiller, each month and each percent from Time and SystemOperationMonthly.
                    ChillerHoursRequiredMonthly(Chiller, MonthNum, LoadNum) = Time(Chiller, MonthNum, LoadNum) / 100 * SystemOperationMonthly(MonthNum)

                Next LoadNum
                'Continue with next month
            Next MonthNum
        Next Chiller

        'Call subroutine to write data from ChillerHoursRequiredMonthly to a text file.
        ExportChillerHoursRequiredOperationToTextFile()

        'Assign monthly hours of operation for each chiller such that all hours are distributed
        'throughout the year-long ChillerHourlyLoad field.  Values from ChillerHoursRequiredMonthly are
        'transferred to ChillerHourlyLoad in order of percent load, beginning with 100%.

        'Setup loop of chillers
        For Chiller = 0 To NC - 1
            'Setup loop of 8,760 hours, rows in ChillerHourlyLoad field to populate values with zero percent load
            For HourCounter = 1 To 8760
                'Assign zeros to ChillerHourlyLoad before populating the data field with data for operating hours.
                ChillerHourlyLoad(Chiller, HourCounter) = 0

            Next HourCounter

        Next Chiller

        'Setup arrays to look up starting hours of each month based on a 365 day year.
        MonthHourStart(0) = 0
        ' These are the cumulative start hours of a 365-day year: 744 = 31 * 24, and 1416 = 744 +
        ' 28 * 24. Month m covers hours MonthHourStart(m) + 1 to MonthHourStart(m + 1).
        MonthHourStart(1) = 744
        MonthHourStart(2) = 1416
        MonthHourStart(3) = 2160
        MonthHourStart(4) = 2880
        MonthHourStart(5) = 3624
        MonthHourStart(6) = 4344
        MonthHourStart(7) = 5088
        MonthHourStart(8) = 5832
        MonthHourStart(9) = 6552
        MonthHourStart(10) = 7296
        MonthHourStart(11) = 8016
        ' The month-overflow test reads MonthHourStart(MonthNum + 1), which needs this end-of-year
        ' entry when MonthNum = 11.
        MonthHourStart(12) = 8760

        'Complete first step of calculating hourly operating loads from the required monthly hours of operations
        'Setup loop of chillers
        'Start total monthly load profile code
        For Chiller = 0 To NC - 1
            'Setup loop of months
            For MonthNum = 0 To 11
                'Set beginning hour of month to zero
                Count = 0
                'Set load ratio to zero
                LoadRatio = 0
                'Set hour loop to 12
                HourCounter = 12
                'Set load loop to 10 (for 100% load)
                LoadNum = 10
                'Set excess hours variable to -1
                ExeedsQuantity = -1
                'Setup loop for temp hours array
                'Transfer chiller operating hours from 'ChillerHoursRequiredMonthly' to 'MonthHoursTemp
                'for one month for the entire percent range from 0% to 100%.
                'MonthHoursTemp array will store the monthly required operation hours data until the chiller
                'hourly load field is completed for all percentages and for each month of the year.
                For i = 0 To LoadNum
                    ' The hours are copied so the countdown below leaves
                    ' ChillerHoursRequiredMonthly unchanged.
                    MonthHoursTemp(i) = ChillerHoursRequiredMonthly(Chiller, MonthNum, i)
                Next i
                'Setup main hour loop for one month of the year.  Begins with the highest load, 1.0 and
                'decrements by .1 until LoadNum is below zero.
                While LoadNum >= 0
                    'See if HourCounter reaches zero, end of month
                    If HourCounter = 0 Then
                        'Reduce the loop value by 1.  This controls loop for percentages similar to moving
                        'to the left one column for the monthly load profile.  When this column reaches zero 
                        'the inner loop (LoadNum) will be terminated and the next month will start.
                        LoadNum = LoadNum - 1
                    ElseIf HourCounter > 0 Then

                        'First verify the system operation hour and chiller percent load
                        'start code to fill chiller hourly load and temp load hours
                        If SystemOperationAnnual(MonthHourStart(MonthNum) + HourCounter) = 1 And ChillerHourlyLoad(Chiller, MonthHourStart(MonthNum) + HourCounter) = 0 Then
                            'Add LoadRatio to MonthHoursTemp which will be zero to start of the current hour.
                            MonthHoursTemp(LoadNum) = MonthHoursTemp(LoadNum) + LoadRatio
                            'Round off rounding errors.
                            If Math.Round(MonthHoursTemp(LoadNum), 0) - MonthHoursTemp(LoadNum) < 0.1 And Math.Round(MonthHoursTemp(LoadNum), 0) - MonthHoursTemp(LoadNum) > 0 Then
                                ' Single sums such as 0.9999 would otherwise fail the full-hour
                                ' test below. A value less than 0.1 under the next whole number is
                                ' rounded up, so 2.95 becomes 3 while 2.85 stays.
                                MonthHoursTemp(LoadNum) = Math.Round(MonthHoursTemp(LoadNum), 0)
                            End If
                            'Check if required hours of operation have been completely entered for the load percent and month.
                            If MonthHoursTemp(LoadNum) >= 1 Then
                                'Enter hourly load into 'ChillerHourlyLoad'
                                ChillerHourlyLoad(Chiller, MonthHourStart(MonthNum) + HourCounter) = LoadNum * 10
                                'Reduce MonthHoursTemp by 1 to indicate having placed one hour of data into the ChillerHourlyLoad
                                'based on the current chiller percent load and month.
                                MonthHoursTemp(LoadNum) = MonthHoursTemp(LoadNum) - 1
                                'Indicate that the current load ratio has been met for the current hour.
                                LoadRatio = 0
                            Else 'if MonthHoursTemp(LoadNum) not >= 1
                                'Current load ratio has not been met so carry the remaining value in LoadRatio
                                LoadRatio = MonthHoursTemp(LoadNum)
                                'Reduce LoadNum by 1 to decrement percent load.
                                LoadNum = LoadNum - 1
                                'Adjust HourCounter by -24 to stay on the current hour
                                HourCounter = HourCounter - 24
                            End If
                        Else
                            'Fill hour with zero load
                            ChillerHourlyLoad(Chiller, MonthHourStart(MonthNum) + HourCounter) = 0
                        End If
                        'Increment hour counter by 24 to account for next day
                        HourCounter = HourCounter + 24

                        'If next increment of HourCounter into the next month (pass next month's starting hour) then
                        'need to move HourCounter to another hour of the day.
                        If MonthHourStart(MonthNum) + HourCounter > MonthHourStart(MonthNum + 1) Then

                            ' When the next step would pass the end of the month, the slot moves
                            ' to another hour of the day, alternating later and earlier around
                            ' offset 12: 13, 11, 14, 10 and so on. After offset 24 the next
                            ' earlier offset is 12 - 12 = 0. The loop treats 0 as the end of the
                            ' month and drains LoadNum to -1, so any hours still unplaced for that
                            ' month are not placed.
                            If ExeedsQuantity = -1 Then
                                'Increment Count to move to the next hour offset
                                Count = Count + 1
                                'Move hour counter to the later hour of the day
                                HourCounter = 12 + Count
                                'Set ExeedsQuantity to zero to alternate the offset
                                ExeedsQuantity = 0
                            ElseIf ExeedsQuantity = 0 Then
                                'Move hour counter to the earlier hour of the day
                                HourCounter = 12 - Count
                                'Set ExeedsQuantity to -1 to alternate the offset
                                ExeedsQuantity = -1
                            End If
                        End If


                    End If
                    'End loop of LoadNum (load percent for one month in order to determine 8,760 hour operating profile
                    'in ChillerHourlyLoad for the year

                End While
                'Move to next month

            Next MonthNum
            'Move to next chiller

        Next Chiller

    End Sub

    ''' <summary>
    ''' Fills ChillerHourlyARIefficiency for every hour, including non-operating hours, from
    ''' ChillerHourlyLoad, so AnnualChillerLoadProfile must run first. When FLE_YN is "No" it uses
    ''' tabulated fifth-order curves. When FLE_YN is "Yes" it uses third-order curves scaled by the
    ''' user's FLE.
    ''' </summary>
    Public Sub AnnualChillerEfficiencyProfileARI()

        'This subroutine will create the chiller efficiency profile for the entire year.
        'This operation will place an ARI efficiency into ChillerHourlyARIefficiency
        'for each hour of the operating year based on the compressor type and the 8,760 hourly load profile.
        'Using the load profile, it is determined what hours are at full load (100% or 1 pu) and
        'placing the full load ARI efficiency value into the field ChillerHourlyARIefficiency.
        'The part load hours are then calculated using the appropriate polynomial.
        'The part load hours consist of those 8,760 hours between 0% and 100% full load.

        'Define local variables
        Dim Count As Integer
        Dim Temp4 As Single

        'Set the ChillerHourlyARIefficiency fields to zero before processing
        'the hours of the year.

        'Setup loop to set every chiller hourly field to zero before calculating actual data
        For Chiller = 0 To NC - 1

            'Setup loop to zero out every hour
            For Count = 1 To 8760

                ' Reset first, so a chiller whose FLE_YN is neither "No" nor "Yes" keeps zero for
                ' every hour.
                ChillerHourlyARIefficiency(Chiller, Count) = 0

            Next Count

        Next Chiller

        'Setup loop for number of currently active chillers that apply to both air and water cooled.
        For Chiller = 0 To NC - 1

            'Determine current Chiller.FLE condition, Yes or No, before excuting the appropriate
            'block of code.
            If FLE_YN(Chiller) = "No" Then

                'Code block that executes if profile is from actual chiller.

                If CoolType = "Water-Cooled" Then
                    'Specific values for advanced chiller data profile
                    If Compressor(Chiller) = "Centrifugal" Then
                        'Use centrifugal values
                        EfficiencyData(Chiller, 1) = Array_CData_Water(Capacity_Index(Chiller), 3)
                        EfficiencyData(Chiller, 2) = Array_CData_Water(Capacity_Index(Chiller), 4)
                        EfficiencyData(Chiller, 3) = Array_CData_Water(Capacity_Index(Chiller), 5)
                        EfficiencyData(Chiller, 4) = Array_CData_Water(Capacity_Index(Chiller), 6)
                        EfficiencyData(Chiller, 5) = Array_CData_Water(Capacity_Index(Chiller), 7)
                        EfficiencyData(Chiller, 6) = Array_CData_Water(Capacity_Index(Chiller), 8)
                        ' Column 2 is the full-load value used at exactly 100%. Columns 3 to 8 are
                        ' the coefficients of the load fraction to the fifth power down to the
                        ' constant. Capacity_Index selects the row. Combinations of cooling type
                        ' and compressor not listed here leave EfficiencyData unassigned by this
                        ' method.
                        EfficiencyData(Chiller, 7) = Array_CData_Water(Capacity_Index(Chiller), 2)

                    ElseIf Compressor(Chiller) = "Reciprocating" Then
                        'Use reciprocating values
                        EfficiencyData(Chiller, 1) = Array_RData_Water(Capacity_Index(Chiller), 3)
                        EfficiencyData(Chiller, 2) = Array_RData_Water(Capacity_Index(Chiller), 4)
                        EfficiencyData(Chiller, 3) = Array_RData_Water(Capacity_Index(Chiller), 5)
                        EfficiencyData(Chiller, 4) = Array_RData_Water(Capacity_Index(Chiller), 6)
                        EfficiencyData(Chiller, 5) = Array_RData_Water(Capacity_Index(Chiller), 7)
                        EfficiencyData(Chiller, 6) = Array_RData_Water(Capacity_Index(Chiller), 8)
                        EfficiencyData(Chiller, 7) = Array_RData_Water(Capacity_Index(Chiller), 2)

                    ElseIf Compressor(Chiller) = "Helical Rotary" Then
                        'Use screw values
                        EfficiencyData(Chiller, 1) = Array_SData_Water(Capacity_Index(Chiller), 3)
                        EfficiencyData(Chiller, 2) = Array_SData_Water(Capacity_Index(Chiller), 4)
                        EfficiencyData(Chiller, 3) = Array_SData_Water(Capacity_Index(Chiller), 5)
                        EfficiencyData(Chiller, 4) = Array_SData_Water(Capacity_Index(Chiller), 6)
                        EfficiencyData(Chiller, 5) = Array_SData_Water(Capacity_Index(Chiller), 7)
                        EfficiencyData(Chiller, 6) = Array_SData_Water(Capacity_Index(Chiller), 8)
                        EfficiencyData(Chiller, 7) = Array_SData_Water(Capacity_Index(Chiller), 2)

                    ElseIf Compressor(Chiller) = "NG Engine" Then

                        'Use natural gas engine drive values
                        EfficiencyData(Chiller, 1) = Array_GECData(Capacity_Index(Chiller), 3)
                        EfficiencyData(Chiller, 2) = Array_GECData(Capacity_Index(Chiller), 4)
                        EfficiencyData(Chiller, 3) = Array_GECData(Capacity_Index(Chiller), 5)
                        EfficiencyData(Chiller, 4) = Array_GECData(Capacity_Index(Chiller), 6)
                        EfficiencyData(Chiller, 5) = Array_GECData(Capacity_Index(Chiller), 7)
                        EfficiencyData(Chiller, 6) = Array_GECData(Capacity_Index(Chiller), 8)
                        EfficiencyData(Chiller, 7) = Array_GECData(Capacity_Index(Chiller), 2)

                    ElseIf Compressor(Chiller) = "NG Engine w/ HR" Then

                        'Use natural gas engine drive values
                        EfficiencyData(Chiller, 1) = Array_GECData_HR(Capacity_Index(Chiller), 3)
                        EfficiencyData(Chiller, 2) = Array_GECData_HR(Capacity_Index(Chiller), 4)
                        EfficiencyData(Chiller, 3) = Array_GECData_HR(Capacity_Index(Chiller), 5)
                        EfficiencyData(Chiller, 4) = Array_GECData_HR(Capacity_Index(Chiller), 6)
                        EfficiencyData(Chiller, 5) = Array_GECData_HR(Capacity_Index(Chiller), 7)
                        EfficiencyData(Chiller, 6) = Array_GECData_HR(Capacity_Index(Chiller), 8)
                        EfficiencyData(Chiller, 7) = Array_GECData_HR(Capacity_Index(Chiller), 2)

                    End If

                ElseIf CoolType = "Air-Cooled" Then
                    'Specific values for air-cooled chiller covering screw and reciprocating
                    If Compressor(Chiller) = "Reciprocating" Then
                        'Use reciprocating values
                        EfficiencyData(Chiller, 1) = Array_RData_Air(Capacity_Index(Chiller), 3)
                        EfficiencyData(Chiller, 2) = Array_RData_Air(Capacity_Index(Chiller), 4)
                        EfficiencyData(Chiller, 3) = Array_RData_Air(Capacity_Index(Chiller), 5)
                        EfficiencyData(Chiller, 4) = Array_RData_Air(Capacity_Index(Chiller), 6)
                        EfficiencyData(Chiller, 5) = Array_RData_Air(Capacity_Index(Chiller), 7)
                        EfficiencyData(Chiller, 6) = Array_RData_Air(Capacity_Index(Chiller), 8)
                        EfficiencyData(Chiller, 7) = Array_RData_Air(Capacity_Index(Chiller), 2)

                    ElseIf Compressor(Chiller) = "Helical Rotary" Then
                        'Use screw values
                        EfficiencyData(Chiller, 1) = Array_SData_Air(Capacity_Index(Chiller), 3)
                        EfficiencyData(Chiller, 2) = Array_SData_Air(Capacity_Index(Chiller), 4)
                        EfficiencyData(Chiller, 3) = Array_SData_Air(Capacity_Index(Chiller), 5)
                        EfficiencyData(Chiller, 4) = Array_SData_Air(Capacity_Index(Chiller), 6)
                        EfficiencyData(Chiller, 5) = Array_SData_Air(Capacity_Index(Chiller), 7)
                        EfficiencyData(Chiller, 6) = Array_SData_Air(Capacity_Index(Chiller), 8)
                        EfficiencyData(Chiller, 7) = Array_SData_Air(Capacity_Index(Chiller), 2)

                    End If

                End If

                'Setup loop that will visit every hour of the year.
                'Visiting each hour of the year allows a value or result to always exist for an efficiency value.
                For Count = 1 To 8760

                    'Use check for 0 (zero) for zero load
                    If ChillerHourlyLoad(Chiller, Count) = 0 Then

                        ' At 0% the polynomial is not evaluated at zero. The value is extrapolated
                        ' linearly from 10% and 20% as 2 * f(0.1) - f(0.2), so f(0.1) = 0.9 and
                        ' f(0.2) = 0.8 give 1.0. Age scales both terms, so Age 10 multiplies each
                        ' by 1.1.
                        ChillerHourlyARIefficiency(Chiller, Count) = (1 + Age(Chiller) / 100) * (EfficiencyData(Chiller, 1) * (0.1 * 0.1 * 0.1 * 0.1 * 0.1) + EfficiencyData(Chiller, 2) * (0.1 * 0.1 * 0.1 * 0.1) + EfficiencyData(Chiller, 3) * (0.1 * 0.1 * 0.1) + EfficiencyData(Chiller, 4) * (0.1 * 0.1) + EfficiencyData(Chiller, 5) * 0.1 + EfficiencyData(Chiller, 6)) * 2 - (1 + Age(Chiller) / 100) * (EfficiencyData(Chiller, 1) * (0.2 * 0.2 * 0.2 * 0.2 * 0.2) + EfficiencyData(Chiller, 2) * (0.2 * 0.2 * 0.2 * 0.2) + EfficiencyData(Chiller, 3) * (0.2 * 0.2 * 0.2) + EfficiencyData(Chiller, 4) * (0.2 * 0.2) + EfficiencyData(Chiller, 5) * 0.2 + EfficiencyData(Chiller, 6))

                        'Process 100% data using appropriate data for the chiller
                    ElseIf ChillerHourlyLoad(Chiller, Count) = 100 Then
                        ChillerHourlyARIefficiency(Chiller, Count) = (1 + Age(Chiller) / 100) * EfficiencyData(Chiller, 7)
                    Else
                        'For all "in-between" instances greater than zero and less than 100% use appropriate
                        'hourly part load for the chiller
                        ChillerHourlyARIefficiency(Chiller, Count) = (1 + Age(Chiller) / 100) * (EfficiencyData(Chiller, 1) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100), 5) + EfficiencyData(Chiller, 2) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100), 4) + EfficiencyData(Chiller, 3) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100), 3) + EfficiencyData(Chiller, 4) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100), 2) + EfficiencyData(Chiller, 5) * (ChillerHourlyLoad(Chiller, Count) / 100) + EfficiencyData(Chiller, 6))
                    End If

                    'Handle the highly inefficient low part load issue.

                    If ChillerHourlyLoad(Chiller, Count) <= 40 Then
                        ' Temp4 is the same polynomial one load step higher. At or below 40%, a
                        ' value lower than the next step's is replaced by 1.1 times that step's
                        ' value. Example: a value of 0.55 at 30% against 0.6 at 40% becomes 0.66.
                        ' The 0% hours are compared with the 10% value.
                        Temp4 = (1 + Age(Chiller) / 100) * (EfficiencyData(Chiller, 1) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100 + 0.1), 5) + EfficiencyData(Chiller, 2) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100 + 0.1), 4) + EfficiencyData(Chiller, 3) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100 + 0.1), 3) + EfficiencyData(Chiller, 4) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100 + 0.1), 2) + EfficiencyData(Chiller, 5) * (ChillerHourlyLoad(Chiller, Count) / 100 + 0.1) + EfficiencyData(Chiller, 6))
                        If ChillerHourlyARIefficiency(Chiller, Count) < Temp4 Then
                            ChillerHourlyARIefficiency(Chiller, Count) = Temp4 * 1.1
                        End If
                    End If

                Next Count

            ElseIf FLE_YN(Chiller) = "Yes" Then

                'Code block that executes if profile is from FLE for screw, reciprocating and centrifugal

                If CoolType = "Water-Cooled" Then
                    'Use water cooled coefficients
                    If Compressor(Chiller) = "Centrifugal" Then
                        'Use centrifugal values
                        EfficiencyData(Chiller, 1) = Array_Method2(1, 1)
                        ' In Array_Method2, rows 1 to 3 are water-cooled centrifugal,
                        ' reciprocating and helical rotary, and rows 4 and 5 are air-cooled
                        ' reciprocating and helical rotary. Columns 1 to 4 are the coefficients of
                        ' the load fraction cubed down to the constant.
                        EfficiencyData(Chiller, 2) = Array_Method2(1, 2)
                        EfficiencyData(Chiller, 3) = Array_Method2(1, 3)
                        EfficiencyData(Chiller, 4) = Array_Method2(1, 4)

                    ElseIf Compressor(Chiller) = "Reciprocating" Then
                        'Use reciprocating values
                        EfficiencyData(Chiller, 1) = Array_Method2(2, 1)
                        EfficiencyData(Chiller, 2) = Array_Method2(2, 2)
                        EfficiencyData(Chiller, 3) = Array_Method2(2, 3)
                        EfficiencyData(Chiller, 4) = Array_Method2(2, 4)

                    ElseIf Compressor(Chiller) = "Helical Rotary" Then
                        'Use screw values
                        EfficiencyData(Chiller, 1) = Array_Method2(3, 1)
                        EfficiencyData(Chiller, 2) = Array_Method2(3, 2)
                        EfficiencyData(Chiller, 3) = Array_Method2(3, 3)
                        EfficiencyData(Chiller, 4) = Array_Method2(3, 4)

                    Else
                        'Use customized values
                        EfficiencyData(Chiller, 1) = Array_Method2_Custom(Chiller, 1)
                        EfficiencyData(Chiller, 2) = Array_Method2_Custom(Chiller, 2)
                        EfficiencyData(Chiller, 3) = Array_Method2_Custom(Chiller, 3)
                        EfficiencyData(Chiller, 4) = Array_Method2_Custom(Chiller, 4)

                    End If

                ElseIf CoolType = "Air-Cooled" Then

                    'Use air cooled coefficients
                    If Compressor(Chiller) = "Reciprocating" Then
                        'Use reciprocating values
                        EfficiencyData(Chiller, 1) = Array_Method2(4, 1)
                        EfficiencyData(Chiller, 2) = Array_Method2(4, 2)
                        EfficiencyData(Chiller, 3) = Array_Method2(4, 3)
                        EfficiencyData(Chiller, 4) = Array_Method2(4, 4)

                    ElseIf Compressor(Chiller) = "Helical Rotary" Then
                        'Use screw values
                        EfficiencyData(Chiller, 1) = Array_Method2(5, 1)
                        EfficiencyData(Chiller, 2) = Array_Method2(5, 2)
                        EfficiencyData(Chiller, 3) = Array_Method2(5, 3)
                        EfficiencyData(Chiller, 4) = Array_Method2(5, 4)

                    Else
                        'Use customized values
                        EfficiencyData(Chiller, 1) = Array_Method2_Custom(Chiller, 1)
                        EfficiencyData(Chiller, 2) = Array_Method2_Custom(Chiller, 2)
                        EfficiencyData(Chiller, 3) = Array_Method2_Custom(Chiller, 3)
                        EfficiencyData(Chiller, 4) = Array_Method2_Custom(Chiller, 4)

                    End If

                End If

                'Setup a second loop for hours of the year using the process of assigning values based
                'on current load and the FLE value.

                For Count = 1 To 8760

                    'Now process all load conditions beginning with zero, then going from 10% and 20%
                    'to 100% of a load.

                    If ChillerHourlyLoad(Chiller, Count) = 0 Then
                        'Code block to handle zero percent load using the 10% load value.

                        ChillerHourlyARIefficiency(Chiller, Count) = (1 + Age(Chiller) / 100) * (EfficiencyData(Chiller, 1) * (0.1 * 0.1 * 0.1) + EfficiencyData(Chiller, 2) * (0.1 * 0.1) + EfficiencyData(Chiller, 3) * 0.1 + EfficiencyData(Chiller, 4)) * FLE(Chiller) / 1 / 0.1

                        'Code block to handle 100% load
                    ElseIf ChillerHourlyLoad(Chiller, Count) = 100 Then

                        ' At full load the value is FLE itself, scaled only by Age.
                        ChillerHourlyARIefficiency(Chiller, Count) = (1 + Age(Chiller) / 100) * FLE(Chiller) / 1

                        'Code block to handle part loads less than 100%
                    Else
                        ' The cubic value is multiplied by FLE and divided by the load fraction.
                        ' Example: cubic 0.3 at 50%, FLE 0.6 and Age 0 give 0.3 * 0.6 / 0.5 =
                        ' 0.36. The 0% branch above evaluates at 10% and divides by 0.1, so no
                        ' division by zero occurs.
                        ChillerHourlyARIefficiency(Chiller, Count) = (1 + Age(Chiller) / 100) * (EfficiencyData(Chiller, 1) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100), 3) + EfficiencyData(Chiller, 2) * Math.Pow((ChillerHourlyLoad(Chiller, Count) / 100), 2) + EfficiencyData(Chiller, 3) * (ChillerHourlyLoad(Chiller, Count) / 100) + EfficiencyData(Chiller, 4)) * FLE(Chiller) / 1 / (ChillerHourlyLoad(Chiller, Count) / 100)

                    End If

                Next Count
                'End of annual efficiency profile FLE related code.
            End If

        Next Chiller

    End Sub

    ''' <summary>
    ''' Turns the rated hourly values into actual ones by multiplying by chilled-water, condenser
    ''' and savings-measure factors, so ChillerHourlyARIefficiency must be filled first. CHWTVar =
    ''' 44 - CHWT, so CHWT 42 gives 2, and a centrifugal chiller then gets CHWTMult = 1 + 0.01 * 2 =
    ''' 1.02. A compressor that matches none of the names leaves Ctype_Mult as it was.
    ''' </summary>
    Public Sub AnnualChillerEfficiencyProfile()

        Dim CATVar As Single
        Dim CWTMult As Single
        Dim CWTVar As Single
        Dim EffMult As Single
        Dim RefMult As Single
        Dim Hour As Integer


        'Setup chiller hourly efficiency field with zeros before populating.

        'Setup loop for each chiller
        For Chiller = 0 To NC - 1

            'Setup loop for 8,760 hours of the year
            For Hour = 1 To 8760

                'Set field data to zero
                ChillerHourlyEfficiency(Chiller, Hour) = 0

            Next

        Next

        'Calculate CHWTVar which holds the difference between the new CHWT and the base CHWT of 44 F.
        CHWTVar = 44 - CHWT

        'Setup loop for each Chiller
        For Chiller = 0 To NC - 1

            'Assign Ctype_Mult based on the compressor type
            If Compressor(Chiller) = "Centrifugal" Then

                'Assign value of 0.01 to Ctype_Mult
                Ctype_Mult(Chiller) = 0.01

            ElseIf Compressor(Chiller) = "Reciprocating" Then

                'Assign value of 0.013 to Ctype_Mult
                Ctype_Mult(Chiller) = 0.013

            ElseIf Compressor(Chiller) = "Helical Rotary" Then

                'Assign value of 0.0179 to Ctype_Mult
                Ctype_Mult(Chiller) = 0.0179

            ElseIf Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR" Then

                'Assign value of 0.01 to Ctype_Mult.  Using water cooled centrifugal value as a placeholder
                'for NG engine-driven chillers
                Ctype_Mult(Chiller) = 0.01

            ElseIf CustomCompressorType(Chiller) = "Centrifugal" Then

                'Assign value of 0.01 to Ctype_Mult
                Ctype_Mult(Chiller) = 0.01

            ElseIf CustomCompressorType(Chiller) = "Reciprocating" Then

                'Assign value of 0.013 to Ctype_Mult
                Ctype_Mult(Chiller) = 0.013

            ElseIf CustomCompressorType(Chiller) = "Helical Rotary" Then

                'Assign value of 0.0179 to Ctype_Mult
                Ctype_Mult(Chiller) = 0.0179

            End If

            'Calculate efficiency performance factor relative to CHWT

            'Calculate the effect of changes in CHWT on all chillers
            'Need to determine variance of chilled water from set point of 44F
            'BASE is a const of 44 F
            CHWTMult(Chiller) = 1 + Ctype_Mult(Chiller) * CHWTVar

            'End loop for each chiller
        Next Chiller



        'Determine if efficiency profile is a water cooled or air cooled 'chiller and execute appropriate block of code.
        'Process for water cooled chillers
        If CoolType = "Water-Cooled" Then

            'Setup loop of chillers for water cooled chillers
            For Chiller = 0 To NC - 1

                'Setup loop of hours for water cooled chillers
                For Hour = 1 To 8760

                    'Choose appropriate CWT_base for load percentages.

                    'Process for a load of 0%
                    If ChillerHourlyLoad(Chiller, Hour) = 0 Then

                        ' The base condenser water temperature is 65 up to 50% load, then rises 4
                        ' degrees per step to 85 at 100%. CWTVar is base minus actual, so it is
                        ' positive when the condenser water is cooler than base. Hourly CWT data
                        ' is used only on the first iteration and only where it is nonzero.
                        CWTBase = 65

                        'Process for a load of 10%
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 10 Then

                        CWTBase = 65
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 20 Then

                        CWTBase = 65
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 30 Then

                        CWTBase = 65
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 40 Then

                        CWTBase = 65
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 50 Then

                        CWTBase = 65
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 60 Then

                        CWTBase = 69
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 70 Then

                        CWTBase = 73
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 80 Then

                        CWTBase = 77
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 90 Then

                        CWTBase = 81
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 100 Then

                        CWTBase = 85
                    End If

                    'End code block to establish condenser base temperature curves per load percent

                    'Evaluate CWT source: hourly CWT data, constant user input CWT, or wet bulb following CWT.

                    'Check if CWT_Hourly has data for the current record on the first iteration.
                    If CalculateIterateCount = 1 And Not CWT_Hourly(Hour) = 0 Then
                        'Populate CWTVar for EffMult section.
                        CWTVar = CWTBase - CWT_Hourly(Hour)

                        'Otherwise use constant CWT Temperature input by user
                    ElseIf CWT_YN = "Yes" Then
                        'Populate CWTVar for EffMult section.
                        CWTVar = CWTBase - CWT

                        'Otherwise use hour by hour CWT_Follow
                    ElseIf CWT_YN = "No" Then
                        'Use only for water cooled systems.  The lowest temperature that can be used is 60 F and the
                        'highest temperature that can be used is 110F.
                        CWT_Water = WetBulbHourly(Hour) + CWT_Follow

                        'Check the lower limit of the temperature range
                        If CWT_Water < 60 Then
                            ' Wet bulb plus CWT_Follow is held between 60 and 110. Wet bulb 45
                            ' with a follow of 7 gives 52, which is raised to 60.
                            CWT_Water = 60
                        End If

                        'Check the upper limit of the temperature range
                        If CWT_Water > 110 Then
                            CWT_Water = 110
                        End If

                        'Populate CWTVar for EffMult section
                        CWTVar = CWTBase - CWT_Water

                    End If

                    'Calculate Baseline Condenser temperature setpoint

                    'CHANGES TO BOTH CHWT AND CWT WITH 1% CHANGES IN EFFICIENCY FOR CENTRIFUGAL
                    If Compressor(Chiller) = "Centrifugal" And CWTVar >= 0 Then
                        ' The sign of the square term flips with CWTVar, so it always opposes the
                        ' linear term. For centrifugal, CWTVar 10 gives 1 + (0.14 - 4.363) / 100 =
                        ' 0.958 and CWTVar -10 gives 1.042.
                        EffMult = 1 + (0.0014 * CWTVar ^ 2 - 0.4363 * CWTVar) / 100

                    ElseIf Compressor(Chiller) = "Centrifugal" And CWTVar < 0 Then

                        EffMult = 1 + (-0.0014 * CWTVar ^ 2 - 0.4363 * CWTVar) / 100

                        'RECIPROCATING CHANGES TO BOTH CHWT AND CWT WITH 1% CHANGES IN EFFICIENCY
                    ElseIf Compressor(Chiller) = "Reciprocating" And CWTVar >= 0 Then
                        EffMult = 1 + (0.0273 * CWTVar ^ 2 - 1.5769 * CWTVar) / 100

                    ElseIf Compressor(Chiller) = "Reciprocating" And CWTVar < 0 Then

                        EffMult = 1 + (-0.0273 * CWTVar ^ 2 - 1.5769 * CWTVar) / 100

                        'SCREW CHANGES TO BOTH CHWT AND CWT WITH 1% CHANGES IN EFFICIENCY
                    ElseIf Compressor(Chiller) = "Helical Rotary" And CWTVar >= 0 Then

                        EffMult = 1 + (0.0282 * CWTVar ^ 2 - 2.0172 * CWTVar) / 100

                    ElseIf Compressor(Chiller) = "Helical Rotary" And CWTVar < 0 Then

                        EffMult = 1 + (-0.0282 * CWTVar ^ 2 - 2.0172 * CWTVar) / 100

                        'NG ENGINE DRIVEN CHANGE TO BOTH CHWT AND CWT WITH 1% CHANGES IN EFFICIENCY
                    ElseIf (Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR") And CWTVar >= 0 Then
                        EffMult = 1 + (0.0014 * CWTVar ^ 2 - 0.4363 * CWTVar) / 100

                    ElseIf (Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR") And CWTVar < 0 Then
                        EffMult = 1 + (-0.0014 * CWTVar ^ 2 - 0.4363 * CWTVar) / 100

                        'CUSTOM CENTRIFUGAL CHANGES TO BOTH CHWT AND CWT WITH 1% CHANGES IN EFFICIENCY
                    ElseIf CustomCompressorType(Chiller) = "Centrifugal" And CWTVar >= 0 Then
                        EffMult = 1 + (0.0014 * CWTVar ^ 2 - 0.4363 * CWTVar) / 100


                    ElseIf CustomCompressorType(Chiller) = "Centrifugal" And CWTVar < 0 Then
                        EffMult = 1 + (-0.0014 * CWTVar ^ 2 - 0.4363 * CWTVar) / 100

                        'CUSTOM RECIPROCATING CHANGES TO BOTH CHWT AND CWT WITH 1% CHANGES IN EFFICIENCY
                    ElseIf CustomCompressorType(Chiller) = "Reciprocating" And CWTVar >= 0 Then
                        EffMult = 1 + (0.0273 * CWTVar ^ 2 - 1.5769 * CWTVar) / 100


                    ElseIf CustomCompressorType(Chiller) = "Reciprocating" And CWTVar < 0 Then
                        EffMult = 1 + (-0.0273 * CWTVar ^ 2 - 1.5769 * CWTVar) / 100

                        'CUSTOM SCREW CHANGES TO BOTH CHWT AND CWT WITH 1% CHANGES IN EFFICIENCY

                    ElseIf CustomCompressorType(Chiller) = "Helical Rotary" And CWTVar >= 0 Then
                        EffMult = 1 + (0.0282 * CWTVar ^ 2 - 2.0172 * CWTVar) / 100


                    ElseIf CustomCompressorType(Chiller) = "Helical Rotary" And CWTVar < 0 Then
                        EffMult = 1 + (-0.0282 * CWTVar ^ 2 - 2.0172 * CWTVar) / 100


                    End If

                    'Apply the energy savings measures (VSD and refrigerant) to the efficiency profile.
                    If MeasureCount = 0 Or RerunningFromOutput = True Then
                        ' MeasureCount is a form field and is set to 1 here. In one form instance,
                        ' only the first hour processed takes the unit multiplier. When
                        ' RerunningFromOutput is True, every hour takes the unit multiplier and
                        ' the savings measures are not applied.
                        RefMult = 1
                        MeasureCount = 1

                    Else
                        'Call the subroutine to determine the multipliers for the savings measures.
                        SavingsMeasures()
                        ' SavingsMeasures reads the Chiller field set by this loop. VSDMult is
                        ' indexed by load / 10, from 0 to 10, so 60% load with a VSD gives 0.694.
                        RefMult = RefrigMult(Chiller) * VSDMult(Chiller, ChillerHourlyLoad(Chiller, Hour) / 10)

                    End If

                    'For NG Engine the multipliers divide the efficiency.
                    If Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR" Then
                        'Set ChillerHourlyEfficiency
                        ChillerHourlyEfficiency(Chiller, Hour) = ChillerHourlyARIefficiency(Chiller, Hour) * 1 / CHWTMult(Chiller) * 1 / EffMult * 1 / RefMult
                    Else
                        ' Example: ARI 0.6, CHWTMult 1.02, EffMult 0.958 and RefMult 1 give 0.586.
                        ' Engine chillers divide power by efficiency, which is why the branch
                        ' above applies the same factors as divisors.
                        ChillerHourlyEfficiency(Chiller, Hour) = ChillerHourlyARIefficiency(Chiller, Hour) * CHWTMult(Chiller) * EffMult * RefMult
                    End If

                Next Hour


                'End of annual efficiency profile loop calculations using multiple variables in sequence.

            Next Chiller


            'Process for Air Cooled Systems
        ElseIf CoolType = "Air-Cooled" Then

            'Setup loop for number of chillers
            For Chiller = 0 To NC - 1

                'Setup loop for 8760 hours of the year
                For Hour = 1 To 8760

                    'Set the ARI data condition for condenser air temperature

                    OADT_ARI = 95

                    'Calculate OADT Variance from ARI between new OADT and ARI base OADT temp of 95 F.
                    OADTVar = OADT_ARI - OADT


                    'Choose appropriate CAT_base for Percentages

                    'Process for a load of 0%
                    If ChillerHourlyLoad(Chiller, Hour) = 0 Then
                        ' The base condenser air temperature is 55 up to 20% load, then 57, 61 and
                        ' 65, then rises 6 degrees per step to 95 at 100%.
                        CATBase = 55

                        'Process for a load of 10%
                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 10 Then
                        CATBase = 55

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 20 Then
                        CATBase = 55

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 30 Then
                        CATBase = 57

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 40 Then
                        CATBase = 61

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 50 Then
                        CATBase = 65

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 60 Then
                        CATBase = 71

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 70 Then
                        CATBase = 77

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 80 Then
                        CATBase = 83

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 90 Then
                        CATBase = 89

                    ElseIf ChillerHourlyLoad(Chiller, Hour) = 100 Then
                        CATBase = 95

                    End If

                    'Set condenser air temperature variable based on AC_Source
                    If AC_Source = "Inside" Then

                        ' The indoor source uses one fixed temperature for every hour.
                        CATVar = CATBase - Indoor

                    ElseIf AC_Source = "Outside" Then
                        'Use hour by hour dry bulb temperature with CAT_Follow
                        CWT_Air = DryBulbHourly(Hour) + CAT_Follow

                        ' Unlike the water-cooled path, this temperature is not held within a
                        ' range.
                        CATVar = CATBase - CWT_Air
                    End If

                    'CHANGES TO BOTH CHWT AND CAT WITH 1% CHANGES IN EFFICIENCY
                    If Compressor(Chiller) = "Reciprocating" And OADTVar >= 0 Then
                        ' OADTVar = 95 - OADT is the same for every hour. Here the square term
                        ' adds to the linear term instead of opposing it. For reciprocating,
                        ' OADTVar 5 gives 1 + (-0.6825 - 7.8845) / 100 = 0.914 and OADTVar -5
                        ' gives 1.086.
                        EffMult = 1 + (-0.0273 * OADTVar ^ 2 - 1.5769 * OADTVar) / 100

                    ElseIf Compressor(Chiller) = "Reciprocating" And OADTVar < 0 Then

                        EffMult = 1 + (0.0273 * OADTVar ^ 2 - 1.5769 * OADTVar) / 100

                    ElseIf Compressor(Chiller) = "Helical Rotary" And OADTVar >= 0 Then

                        EffMult = 1 + (-0.0282 * OADTVar ^ 2 - 2.0172 * OADTVar) / 100

                    ElseIf Compressor(Chiller) = "Helical Rotary" And OADTVar < 0 Then

                        EffMult = 1 + (0.0282 * OADTVar ^ 2 - 2.0172 * OADTVar) / 100


                        'Custom Reciprocating
                        'CHANGES TO BOTH CHWT AND CAT WITH 1% CHANGES IN EFFICIENCY
                    ElseIf CustomCompressorType(Chiller) = "Reciprocating" And OADTVar >= 0 Then
                        EffMult = 1 + (-0.0273 * OADTVar ^ 2 - 1.5769 * OADTVar) / 100

                    ElseIf CustomCompressorType(Chiller) = "Reciprocating" And OADTVar < 0 Then

                        EffMult = 1 + (0.0273 * OADTVar ^ 2 - 1.5769 * OADTVar) / 100

                    ElseIf CustomCompressorType(Chiller) = "Helical Rotary" And OADTVar >= 0 Then

                        EffMult = 1 + (-0.0282 * OADTVar ^ 2 - 2.0172 * OADTVar) / 100

                    ElseIf CustomCompressorType(Chiller) = "Helical Rotary" And OADTVar < 0 Then

                        EffMult = 1 + (0.0282 * OADTVar ^ 2 - 2.0172 * OADTVar) / 100

                    End If

                    'Calculate Baseline Condenser temperature setpoint

                    'Changes to CAT with changes in efficiency for Reciprocating
                    If Compressor(Chiller) = "Reciprocating" And CATVar >= 0 Then
                        ' In the air-cooled path, CWTMult holds the condenser air factor, using
                        ' the same curve shape as the water-cooled EffMult. For helical rotary,
                        ' CATVar 10 gives 1 + (2.82 - 20.172) / 100 = 0.826.
                        CWTMult = 1 + (0.0273 * CATVar ^ 2 - 1.5769 * CATVar) / 100

                    ElseIf Compressor(Chiller) = "Reciprocating" And CATVar < 0 Then

                        CWTMult = 1 + (-0.0273 * CATVar ^ 2 - 1.5769 * CATVar) / 100

                    ElseIf Compressor(Chiller) = "Helical Rotary" And CATVar >= 0 Then
                        CWTMult = 1.0 + (0.0282 * CATVar ^ 2 - 2.0172 * CATVar) / 100

                    ElseIf Compressor(Chiller) = "Helical Rotary" And CATVar < 0 Then

                        CWTMult = 1.0 + (-0.0282 * CATVar ^ 2 - 2.0172 * CATVar) / 100

                        'Custom Reciprocating Air Cooled
                    ElseIf CustomCompressorType(Chiller) = "Reciprocating" And CATVar >= 0 Then
                        CWTMult = 1 + (0.0273 * CATVar ^ 2 - 1.5769 * CATVar) / 100

                    ElseIf CustomCompressorType(Chiller) = "Reciprocating" And CATVar < 0 Then

                        CWTMult = 1 + (-0.0273 * CATVar ^ 2 - 1.5769 * CATVar) / 100

                    ElseIf CustomCompressorType(Chiller) = "Helical Rotary" And CATVar >= 0 Then
                        CWTMult = 1 + (0.0282 * CATVar ^ 2 - 2.0172 * CATVar) / 100

                    ElseIf CustomCompressorType(Chiller) = "Helical Rotary" And CATVar < 0 Then

                        CWTMult = 1 + (-0.0282 * CATVar ^ 2 - 2.0172 * CATVar) / 100

                        'End if statement to calculate condenser temperature factor for the annual efficiency profile of an
                        'air cooled chiller.
                    End If

                    'Apply the energy savings measures (VSD and refrigerant) to the efficiency profile.
                    If MeasureCount = 0 Or RerunningFromOutput = True Then
                        RefMult = 1
                        MeasureCount = 1

                    Else
                        'Call the subroutine to determine the multipliers for the savings measures.
                        SavingsMeasures()
                        RefMult = RefrigMult(Chiller) * VSDMult(Chiller, ChillerHourlyLoad(Chiller, Hour) / 10)

                    End If

                    'Populate additional data fields
                    'Set ChillerHourlyEfficiency for air cooled chillers
                    If Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR" Then
                        ChillerHourlyEfficiency(Chiller, Hour) = ChillerHourlyARIefficiency(Chiller, Hour) * 1 / CHWTMult(Chiller) * 1 / EffMult * 1 / CWTMult * 1 / RefMult
                    Else
                        ' Air-cooled values carry four factors: CHWTMult, EffMult for outdoor air,
                        ' CWTMult for condenser air, and RefMult.
                        ChillerHourlyEfficiency(Chiller, Hour) = ChillerHourlyARIefficiency(Chiller, Hour) * CHWTMult(Chiller) * EffMult * CWTMult * RefMult
                    End If
                    'End If statement to determine ChillerHourlyEfficiency based on Compressor
                Next Hour

                'Move to next chiller

            Next Chiller

        End If
        'End If statement to determine whether to use Annual Efficiency calculation for water cooled or air cooled chillers

    End Sub

    ''' <summary>
    ''' Sets VSDMult and RefrigMult for the chiller held in the form-level Chiller field. It is
    ''' called once per hour, but its results depend only on the compressor and the user options.
    ''' Both arrays are sized for five chillers.
    ''' </summary>
    Public Sub SavingsMeasures()
        'This subroutine will adjust the variables if additional energy savings measures are used.
        'Set multiplier depending if the user wants a VSD to be installed on the Centrifugal chillers
        If Compressor(Chiller) = "Centrifugal" Then
            'Data is calculated for the chillers only if the user wants a VSD.
            If InstallVSD = "Yes" Then
                VSDMult(Chiller, 0) = 0.5
                VSDMult(Chiller, 1) = 0.5
                VSDMult(Chiller, 2) = 0.5
                VSDMult(Chiller, 3) = 0.514
                VSDMult(Chiller, 4) = 0.542
                VSDMult(Chiller, 5) = 0.57
                VSDMult(Chiller, 6) = 0.694
                VSDMult(Chiller, 7) = 0.818
                VSDMult(Chiller, 8) = 0.904
                VSDMult(Chiller, 9) = 0.952
                ' VSD factors below 1 lower the value at part load. At 100% load, 1.02 raises it
                ' by 2%.
                VSDMult(Chiller, 10) = 1.02
            Else
                'Data is calculated for the chillers if the user DOES NOT want a VSD.
                VSDMult(Chiller, 0) = 1
                VSDMult(Chiller, 1) = 1
                VSDMult(Chiller, 2) = 1
                VSDMult(Chiller, 3) = 1
                VSDMult(Chiller, 4) = 1
                VSDMult(Chiller, 5) = 1
                VSDMult(Chiller, 6) = 1
                VSDMult(Chiller, 7) = 1
                VSDMult(Chiller, 8) = 1
                VSDMult(Chiller, 9) = 1
                VSDMult(Chiller, 10) = 1
            End If
        Else 'This condition makes sure all other chiller types do not use the VSD option.
            VSDMult(Chiller, 0) = 1
            VSDMult(Chiller, 1) = 1
            VSDMult(Chiller, 2) = 1
            VSDMult(Chiller, 3) = 1
            VSDMult(Chiller, 4) = 1
            VSDMult(Chiller, 5) = 1
            VSDMult(Chiller, 6) = 1
            VSDMult(Chiller, 7) = 1
            VSDMult(Chiller, 8) = 1
            VSDMult(Chiller, 9) = 1
            VSDMult(Chiller, 10) = 1
        End If
        'Set multiplier depending if the user wants to change the refrigerant.
        If Refrig_YN = "Yes" Then
            'Average for the current refrigerant.
            If CurrentRefrig = "R-11" Then
                ' A name outside this list keeps Refrig_Factor_Current from the previous call.
                Refrig_Factor_Current = 0.45
            ElseIf CurrentRefrig = "R-123" Then
                Refrig_Factor_Current = 0.46
            ElseIf CurrentRefrig = "R-12" Then
                Refrig_Factor_Current = 0.51
            ElseIf CurrentRefrig = "R-134a" Then
                Refrig_Factor_Current = 0.52
            ElseIf CurrentRefrig = "R-22" Then
                Refrig_Factor_Current = 0.5
            ElseIf CurrentRefrig = "R-717" Then
                Refrig_Factor_Current = 0.48
            End If

            'Average for the proposed refrigerant.
            If ProposedRefrig = "R-11" Then
                ' The refrigerant multiplier is proposed over current, so changing from R-22 to
                ' R-134a gives 0.52 / 0.5 = 1.04. A name outside this list keeps the factor from
                ' the previous call.
                Refrig_Factor_Proposed = 0.45
            ElseIf ProposedRefrig = "R-123" Then
                Refrig_Factor_Proposed = 0.46
            ElseIf ProposedRefrig = "R-12" Then
                Refrig_Factor_Proposed = 0.51
            ElseIf ProposedRefrig = "R-134a" Then
                Refrig_Factor_Proposed = 0.52
            ElseIf ProposedRefrig = "R-22" Then
                Refrig_Factor_Proposed = 0.5
            ElseIf ProposedRefrig = "R-717" Then
                Refrig_Factor_Proposed = 0.48
            End If
            'Data is calculated for the chillers only if the user wants to change refrigerants.
            RefrigMult(Chiller) = Refrig_Factor_Proposed / Refrig_Factor_Current
        Else
            'Else the user does not want to change refrigerants.
            RefrigMult(Chiller) = 1
        End If

    End Sub

    ''' <summary>
    ''' Writes one line per chiller, month and load level, taken from ChillerHoursRequiredMonthly.
    ''' </summary>
    Private Sub ExportChillerHoursRequiredOperationToTextFile()
        'This subroutine will make a text file holding the required monthly hours of operation for the - ChillerHoursRequiredMonthly -
        'recordset. This subroutine will be called after the recordset is completed.

        'Define local variables
        Dim InputFileName As String
        InputFileName = "OUTCHILLERHOURSREQUIREDDATA"

        Dim MonthNum As Integer
        Dim path As String = Directory.GetCurrentDirectory

        'Start try block for file error
        Try
            ' The file goes to OUTPUTDATA under the current working directory and is overwritten
            ' on each run. If the folder is missing or the file is locked, the exception is
            ' caught, a message is shown, and the calculation continues.
            Using sw As New StreamWriter(path & "\OUTPUTDATA\" & InputFileName & ".TXT")
                sw.WriteLine("********** frm_Input *******************************")
                sw.WriteLine("********** fra_Basics ******************************")
                sw.WriteLine("Chiller,Month,Percent Load,Required Monthly Hours")

                'Setup loops for each chiller in the efficiency profile
                For Chiller = 0 To NC - 1
                    'Setup inner loop of months 0 to 11
                    For MonthNum = 0 To 11

                        'Setup inner loop of percentages
                        For LoadNum = 0 To 10

                            ' The chiller index is written 0-based, the month 1-based, and the
                            ' load in percent.
                            sw.WriteLine((Chiller) & "," & (MonthNum + 1) & "," & (LoadNum * 10) & "," & (ChillerHoursRequiredMonthly(Chiller, MonthNum, LoadNum)))

                        Next LoadNum

                    Next MonthNum

                Next Chiller

            End Using
        Catch ex As Exception
            MsgBox("File write error.  Verify that the OUTCHILLERHOURSREQUIREDDATA.TXT file is not in use.")

        End Try

    End Sub

    ''' <summary>
    ''' Writes one line per hour for five chillers, then each chiller's energy, hours and pump hours
    ''' per load level.
    ''' </summary>
    Private Sub ExportChiller8760LoadProfileToTextFile()
        'This subroutine will make a text file holding the hourly percent load data, ARI and actual chiller
        'efficiencies and chiller power data.

        'define local variables
        Dim InputFileName As String
        InputFileName = "OUTCHILLER8760LOADPROFILE"

        Dim HourNum As Integer
        Dim path As String = Directory.GetCurrentDirectory

        'Start try block for file error
        Try
            Using sw As New StreamWriter(path & "\OUTPUTDATA\" & InputFileName & ".TXT")
                sw.WriteLine("********** frm_Input *******************************")
                sw.WriteLine("********** fra_Basics ******************************")
                ' The header and each row always cover chillers 0 to 4, whatever NC is, so the
                ' hourly arrays must hold five chillers.
                sw.WriteLine("Chiller 1,Hour,Percent Load,ARI Efficiency,Actual Efficiency,Power (kW),Chiller 2,Hour,Percent Load,ARI Efficiency,Actual Efficiency,Power (kW),Chiller3,Hour,Percent Load,ARI Efficiency,Actual Efficiency,Power (kW),Chiller 4,Hour,Percent Load,ARI Efficiency,Actual Efficiency,Power (kW),Chiller 5,Hour,Percent Load,ARI Efficiency,Actual Efficiency,Power (kW)")

                'Setup hourly profile for each chiller for the year
                For HourNum = 1 To 8760

                    'Write the data of each chiller in the efficiency profile
                    sw.WriteLine("0," & HourNum & "," & ChillerHourlyLoad(0, HourNum) & "," & ChillerHourlyARIefficiency(0, HourNum) & "," & ChillerHourlyEfficiency(0, HourNum) & "," & ChillerHourlyPower(0, HourNum) & ",1," & HourNum & "," & ChillerHourlyLoad(1, HourNum) & "," & ChillerHourlyARIefficiency(1, HourNum) & "," & ChillerHourlyEfficiency(1, HourNum) & "," & ChillerHourlyPower(1, HourNum) & ",2," & HourNum & "," & ChillerHourlyLoad(2, HourNum) & "," & ChillerHourlyARIefficiency(2, HourNum) & "," & ChillerHourlyEfficiency(2, HourNum) & "," & ChillerHourlyPower(2, HourNum) & ",3," & HourNum & "," & ChillerHourlyLoad(3, HourNum) & "," & ChillerHourlyARIefficiency(3, HourNum) & "," & ChillerHourlyEfficiency(3, HourNum) & "," & ChillerHourlyPower(3, HourNum) & ",4," & HourNum & "," & ChillerHourlyLoad(4, HourNum) & "," & ChillerHourlyARIefficiency(4, HourNum) & "," & ChillerHourlyEfficiency(4, HourNum) & "," & ChillerHourlyPower(4, HourNum))

                Next HourNum

                'Setup loop of chillers to place annual energy consumption data into text file to verify 
                For Chiller = 0 To NC - 1
                    sw.WriteLine(" ")

                    sw.WriteLine("Chiller ," & (Chiller) & ", - Energy at each load")
                    sw.WriteLine("0,10,20,30,40,50,60,70,80,90,100")

                    'Begin all new set of data for each chiller.
                    For HourNum = 0 To 10
                        ' HourNum is reused here as the load index 0 to 10. Every value is
                        ' followed by a comma, including the last.
                        sw.Write(Chiller_Energy(Chiller, HourNum) & ",")
                    Next HourNum

                    sw.WriteLine(" ")

                    For HourNum = 0 To 10
                        sw.Write(Chiller_Hours(Chiller, HourNum) & ",")
                    Next HourNum

                    sw.WriteLine(" ")


                    For HourNum = 0 To 10
                        sw.Write(Pump_Hours(Chiller, HourNum) & ",")
                    Next HourNum


                Next Chiller

            End Using
        Catch
            ' This bare Catch also covers a missing OUTPUTDATA folder.
            MsgBox("File write error.  Verify that the OUTCHILLER8760LOADPROFILE.TXT file is not in use.")

        End Try

    End Sub

End Class
