''' <summary>
''' The values the screens and the calculation forms share. Per-chiller arrays run 0 to 4, months
''' 0 to 11, load steps 0 to 10 (0 % to 100 % in tens), hours 1 to 8760 with the same room as the
''' weather arrays of frm_CallSchedule and frm_WeatherUpload, and temperature bins 30 to 120.
''' Names ending in _Old hold the current system once frm_Output has run it.
''' </summary>
Public Module Variables

    ' Location and weather
    Public ChillerLocation As String
    Public Location_Old As String
    ''' <summary>
    ''' Starts at "No", so the first calculation after launch reads a weather file; after that only
    ''' a change of location on the Input Screen resets it.
    ''' </summary>
    Public WeatherLoaded As String = "No"
    Public DryBulbHourly(8800) As Single
    Public WetBulbHourly(8800) As Single
    Public DB(11, 24) As Single
    Public WB(11, 24) As Single
    Public DBOp(8800) As Single
    Public WBOp(8800) As Single
    Public DBOp_Month(11, 8800) As Single
    Public WBOp_Month(11, 8800) As Single
    Public Monthly_DB(11, 120) As Integer
    Public Monthly_WB(11, 120) As Integer
    Public Annual_DB(120) As Integer
    Public Annual_WB(120) As Integer
    Public LastCounter As Integer

    ' Basics and cooling type
    Public NC As Integer
    Public NC_Old As Integer
    ''' <summary>
    ''' Compared as the exact strings "Water-Cooled" and "Air-Cooled"; only "Water-Cooled" makes the
    ''' Input Screen refill the condenser pump and tower fields from their globals.
    ''' </summary>
    Public CoolType As String
    Public CoolType_Old As String
    ''' <summary>
    ''' Picked on the Input Screen from 20 to 60; "Default" is turned into 44 before it is stored,
    ''' and the basics OK refuses a box that is empty or still reads "Default".
    ''' </summary>
    Public CHWT As Single
    Public CHWT_Old As Single
    ''' <summary>
    ''' Picked from 80 to 110 for an air-cooled plant.
    ''' </summary>
    Public OADT As Single
    Public OADT_Old As Single
    ''' <summary>
    ''' "Inside" brings up the box for Indoor and "Outside" the box for CAT_Follow; the Input Screen
    ''' switches this visibility in two places, which must agree.
    ''' </summary>
    Public AC_Source As String
    Public AC_Source_Old As String
    ''' <summary>
    ''' Picked from 60 to 90.
    ''' </summary>
    Public Indoor As Single
    Public Indoor_Old As Single
    ''' <summary>
    ''' Picked from 2 to 30; a non-empty choice also makes the air-cooled OK button visible.
    ''' </summary>
    Public CAT_Follow As Single
    Public CAT_Follow_Old As Single
    Public CWT As Single
    Public CWT_Old As Single
    Public CWT_Follow As Single
    Public CWT_Follow_Old As Single
    ''' <summary>
    ''' "Yes" means the fixed CWT value is shown and refilled, "No" the CWT_Follow value, never both
    ''' at once.
    ''' </summary>
    Public CWT_YN As String
    Public CWT_Hourly(8800) As Single
    ''' <summary>
    ''' Stored only when both cost boxes hold numbers that are not negative, so 0 can be stored; a
    ''' stored value of 0 or less makes the Input Screen show "0.100" the next time the box is
    ''' refilled.
    ''' </summary>
    Public ElecCost As Single
    ''' <summary>
    ''' Same checks as ElecCost; the default shown is "1.00", and a stored value keeps two decimals,
    ''' so 1.5 shows as "1.50".
    ''' </summary>
    Public NGCost As Single

    ' Tower
    Public TowerType As String
    Public TowerType_Old As String
    Public TowerNum As Integer
    Public TowerNum_Old As Integer
    ''' <summary>
    ''' Only "Tons" has its tonnage and fan type refilled from TowerTonnage and FanType; with the
    ''' other sizings the tonnage comes from the chillers.
    ''' </summary>
    Public TowerSizing As String
    Public TowerSizing_Old As String
    Public TowerTonnage As Single
    Public TowerTonnage_Old As Single
    ''' <summary>
    ''' An empty value is shown on the Input Screen as "Unknown", while this global stays empty.
    ''' </summary>
    Public FanType As String
    Public FanNum As Integer
    Public FanNum_Old As Integer
    Public FanHP As Single
    Public FanHP_Old As Single
    Public Tower_Energy(120) As Double
    Public Tower_Hours(120) As Double
    Public Old_Tower_Energy(120) As Double
    Public Old_Tower_Hours(120) As Double
    Public TowerOperationHourly(8800) As Integer
    Public TowerPowerHourly(8800) As Single
    Public Hours_CWT_NotMet As Integer
    Public Hours_CWT_NotMet_Old As Integer
    ''' <summary>
    ''' RunCalculation resets this to 0 before the five calculation forms run, so each run starts as
    ''' the first.
    ''' </summary>
    Public CalculateIterateCount As Integer
    Public xTowerEnergyTotal As Double
    Public xTowerEnergyTotal_Old As Double

    ' Pumps
    Public CHWPumpFlow As Single
    Public CHWPumpFlow_Old As Single
    Public CHWPumpEff As Single
    Public CHWPumpEff_Old As Single
    Public CHWMotorEff As Single
    Public CHWMotorEff_Old As Single
    ''' <summary>
    ''' 0 stands for a motor size entered as "Unknown" and is shown that way again on refill;
    ''' CWPumpMotorSize keeps the same rule.
    ''' </summary>
    Public CHWPumpMotorSize As Single
    Public CHWPumpMotorSize_Old As Single
    Public CHWVariable_YN As String
    Public CHWVariable_YN_Old As String
    Public CWPumpFlow As Single
    Public CWPumpFlow_Old As Single
    Public CWPumpEff As Single
    Public CWPumpEff_Old As Single
    Public CWMotorEff As Single
    Public CWMotorEff_Old As Single
    Public CWPumpMotorSize As Single
    Public CWPumpMotorSize_Old As Single
    Public CWVariable_YN As String
    Public CWVariable_YN_Old As String
    Public CHW_Pump_Power(4, 10) As Double
    Public CHW_PumpVSD_Power(4, 10) As Double
    Public CW_Pump_Power(4, 10) As Double
    Public CW_PumpVSD_Power(4, 10) As Double
    Public Old_CHW_Pump_Power(4, 10) As Double
    Public Old_CHW_PumpVSD_Power(4, 10) As Double
    Public Old_CW_Pump_Power(4, 10) As Double
    Public Old_CW_PumpVSD_Power(4, 10) As Double
    Public CHW_Pump_Energy_Total(4) As Double
    Public CHW_PumpVSD_Energy_Total(4) As Double
    Public CW_Pump_Energy_Total(4) As Double
    Public CW_PumpVSD_Energy_Total(4) As Double
    Public Old_CHW_Pump_Energy_Total(4) As Double
    Public Old_CHW_PumpVSD_Energy_Total(4) As Double
    Public Old_CW_Pump_Energy_Total(4) As Double
    Public Old_CW_PumpVSD_Energy_Total(4) As Double
    Public CHW_Pump_Energy_System As Double
    Public CHW_PumpVSD_Energy_System As Double
    Public CW_Pump_Energy_System As Double
    Public CW_PumpVSD_Energy_System As Double
    Public Old_CHW_Pump_Energy_System As Double
    Public Old_CHW_PumpVSD_Energy_System As Double
    Public Old_CW_Pump_Energy_System As Double
    Public Old_CW_PumpVSD_Energy_System As Double
    Public Pump_Energy As Double
    Public PumpVSD_Energy As Double
    Public Old_Pump_Energy As Double
    Public Old_PumpVSD_Energy As Double
    Public Pump_Hours(4, 10) As Single
    Public PumpEnergyTotal As Double
    Public PumpEnergyTotal_Old As Double

    ' Chillers
    Public Compressor(4) As String
    Public Old_Compressor(4) As String
    Public Capacity(4) As Single
    Public Old_Capacity(4) As Single
    ''' <summary>
    ''' Row of each chiller in the built-in tables. frm_CallChiller overwrites some entries, so
    ''' RunCalculation clones this array first and copies the clone back afterwards; without that,
    ''' the next run would start from the pinned rows and not from the user's choice.
    ''' </summary>
    Public Capacity_Index(4) As Integer
    Public Old_Capacity_Index(4) As Integer
    Public Age(4) As Single
    Public Old_Age(4) As Single
    ''' <summary>
    ''' Only "Yes" and "No" change the refilled efficiency box: "Yes" shows FLE, "No" shows column 7
    ''' of the chiller's EfficiencyData row.
    ''' </summary>
    Public FLE_YN(4) As String
    Public FLE(4) As Single
    Public Old_FLE(4) As Single
    ''' <summary>
    ''' Set to "Yes" on refill when the stored compressor name is none of the five built-in types,
    ''' since such a name belongs to a user-defined chiller.
    ''' </summary>
    Public Custom_Chiller_YN(4) As String
    Public CustomCompressorType(4) As String
    Public CustomCapacity(4) As Single
    Public CustomFLE(4) As Single
    Public CustomCoeffs(4, 4) As Single
    Public ChillerTonnageTotal As Single

    ' Built-in chiller tables, filled by frm_CallChiller: row = capacity index, column 1 the
    ' nominal tons, 2 the constant a0, 3 to 8 the part-load coefficients.
    Public Array_Method2(5, 4) As Single
    Public Array_Method2_Custom(4, 4) As Single
    Public Array_CData_Water(2, 8) As Single
    Public Array_SData_Water(9, 8) As Single
    Public Array_RData_Water(29, 8) As Single
    Public Array_SData_Air(31, 8) As Single
    Public Array_RData_Air(23, 8) As Single
    Public Array_GECData(19, 8) As Single
    Public Array_GECData_HR(19, 8) As Single
    Public EfficiencyData(4, 7) As Single

    ' Chiller calculation
    Public Ctype_Mult(4) As Single
    Public CHWTMult(4) As Single
    Public ChillerHourlyLoad(4, 8800) As Single
    Public ChillerHourlyARIefficiency(4, 8800) As Single
    Public ChillerHourlyEfficiency(4, 8800) As Single
    Public ChillerHourlyPower(4, 8800) As Single
    Public ChillerHoursRequiredMonthly(4, 11, 10) As Single
    Public MonthHour(4, 11) As Single
    Public Chiller_Cap(4, 10) As Single
    Public Chiller_Eff(4, 10) As Single
    Public Chiller_Power(4, 10) As Single
    Public Chiller_Energy(4, 10) As Double
    Public Chiller_Hours(4, 10) As Single
    Public Chiller_Hours_Annual(4) As Single
    Public Old_Chiller_Eff(4, 10) As Single
    Public Old_Chiller_Power(4, 10) As Single
    Public Old_Chiller_Energy(4, 10) As Double
    Public Old_Chiller_Hours(4, 10) As Single
    Public Old_Chiller_Hours_Annual(4) As Single
    Public EnergyTotal(4) As Double
    Public Old_EnergyTotal(4) As Double
    Public ChillerkWhTotal As Double
    Public ChillerMMBtuTotal As Double
    Public ChillerEnergyTotal_Old As Double
    Public CurrentkWhTotal As Double
    Public CurrentEnergyTotal_Old As Double

    ' Operating and load schedules
    Public Hvac_YN As String
    Public Month_YN As String
    Public Chiller_YN As String
    Public Start(6) As Single
    Public Finish(6) As Single
    Public MonthHours(11) As Single
    Public WeekHour(24) As Single
    Public MonthlyHourNum(11, 24) As Single
    Public SystemOperationAnnual(8800) As Integer
    Public SystemOperationMonthly(11) As Integer
    Public Cindex As Integer
    Public Time(4, 11, 10) As Single
    Public Time_0(4, 11) As Single
    Public Time_10(4, 11) As Single
    Public Time_20(4, 11) As Single
    Public Time_30(4, 11) As Single
    Public Time_40(4, 11) As Single
    Public Time_50(4, 11) As Single
    Public Time_60(4, 11) As Single
    Public Time_70(4, 11) As Single
    Public Time_80(4, 11) As Single
    Public Time_90(4, 11) As Single
    Public Time_100(4, 11) As Single
    Public WeightedAverageChillerLoad As Single
    Public FirstLoadScheduleFormLoad As Boolean
    Public OpScheduleVisited_YN As String

    ' Savings measures
    Public FreeCool_YN As String
    Public HEX_YN As String
    Public HEXTemp As Single
    Public FCTemp As Single
    Public FCHours As Integer
    Public InstallVSD As String
    Public Refrig_YN As String
    Public CurrentRefrig As String
    Public ProposedRefrig As String
    Public frm_SavingsMeasuresVisited_YN As String

    ' Screens
    Public ExitYN As Integer
    Public FirstTimeChiller As Integer
    Public FirstTimePump As Integer
    ''' <summary>
    ''' True when coming back from the Output Screen; the Input Screen then refills every field from
    ''' these globals and rewrites both cost boxes even if they already hold text.
    ''' </summary>
    Public RerunningFromOutput As Boolean
    ''' <summary>
    ''' Only "Yes" adds SavedDataFileName to the Input Screen title after a colon.
    ''' </summary>
    Public SavedData_YN As String
    Public SavedDataFileName As String

    ''' <summary>
    ''' Closes the named screen and shows it afresh: its default instance is disposed, so the next
    ''' one starts from its designer values.
    ''' </summary>
    Public Sub Restartscreen(ByVal ScreenName As String)
        ' ScreenName is matched late-bound against the properties of My.Forms, so it must be
        ' exactly a form's name, as Me.Name is when cmd_Restart calls this.
        CallByName(My.Forms, ScreenName, CallType.Get).Dispose()
        CallByName(My.Forms, ScreenName, CallType.Get).Show()
    End Sub

End Module
