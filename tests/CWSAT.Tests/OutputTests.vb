''' <summary>
''' Drives a current system from the Input Screen through the schedules to the Output Screen. It
''' then checks the energy totals left in the program's globals against the figures and frames that
''' screen shows. Each test begins with EnterSystem and EnterSchedules from the Screens base, which
''' leave the Output Screen open. Later steps click its buttons and call Settle, so the next
''' screen's events run before the asserts. Some tests go back to the Input Screen and run a second
''' system, checking that its totals replace the first run's.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class OutputTests
    Inherits Screens

    ''' <summary>
    ''' Parses a figure as displayed; NumberStyles.Any accepts group separators and a currency sign,
    ''' so "12,346" gives 12346 under a culture that groups with commas.
    ''' </summary>
    Private Shared Function Shown(Box As TextBox) As Double
        Return Double.Parse(Box.Text, Globalization.NumberStyles.Any)
    End Function

    <Test>
    Public Sub WaterCooledSystemGivesItsYearlyEnergyAndCost()
        EnterSystem("Water-Cooled", 2)
        EnterSchedules()
        Dim Output = Forms.frm_Output
        Assert.That(Output.Visible, [Is].True)
        Assert.That(Messages, [Is].Empty)
        Assert.That(ChillerEnergyTotal_Old, [Is].GreaterThan(0))
        Assert.That(PumpEnergyTotal_Old, [Is].GreaterThan(0))
        Assert.That(xTowerEnergyTotal_Old, [Is].GreaterThan(0))
        ' Exact equality with no tolerance: the current total must be precisely the three parts
        ' added.
        Assert.That(CurrentEnergyTotal_Old, [Is].EqualTo(ChillerEnergyTotal_Old + PumpEnergyTotal_Old + xTowerEnergyTotal_Old))
        Assert.That(Output.txt_EnergyTotal.Text, [Is].EqualTo(Format(CurrentEnergyTotal_Old, "#,##0")))
        ' EnterSystem enters 0.1 as the electricity cost, so a cost is energy times 0.1. For
        ' example, 250,000 kWh shows as 25,000 in the current culture's currency, with no
        ' decimals.
        Assert.That(Output.txt_ChillerkWhCostTotal.Text, [Is].EqualTo(FormatCurrency(ChillerEnergyTotal_Old * 0.1F, 0)))
        Assert.That(Output.txt_CostTotal.Text, [Is].EqualTo(FormatCurrency(CurrentEnergyTotal_Old * 0.1F, 0)))
        Assert.That(Output.fra_WaterCooledOutput.Visible, [Is].True)
        Assert.That(Output.fra_AirCooledOutput.Visible, [Is].False)
        Assert.That(Output.txt_NC_Output.Text, [Is].EqualTo("2"))
        ' With two chillers entered, the test expects only the first chiller frame to be visible.
        Assert.That(Output.fra_Chiller1.Visible And Not Output.fra_Chiller2.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub AirCooledSystemHasNoTowerEnergy()
        EnterSystem("Air-Cooled", 1)
        EnterSchedules()
        Dim Output = Forms.frm_Output
        Assert.That(Output.Visible, [Is].True)
        Assert.That(ChillerEnergyTotal_Old, [Is].GreaterThan(0))
        Assert.That(PumpEnergyTotal_Old, [Is].GreaterThan(0))
        ' EnterPlant fills in no tower for an air-cooled system, and the tower total is expected
        ' to stay 0.
        Assert.That(xTowerEnergyTotal_Old, [Is].EqualTo(0))
        Assert.That(Output.fra_AirCooledOutput.Visible And Not Output.fra_WaterCooledOutput.Visible, [Is].True)
        ' Math.Round rounds half to even, so a pump total of 1,234.5 is expected to show as 1234.
        Assert.That(Shown(Output.txt_PumpEnergyTotal), [Is].EqualTo(Math.Round(PumpEnergyTotal_Old)))
    End Sub

    <Test>
    Public Sub ColderWeatherNeedsLessTowerEnergy()
        Dim Lines = File.ReadAllLines(Path.Combine("WEATHER", "Sample.txt"))
        ' Only rows from index 30 onward are altered; earlier rows are written back unchanged.
        For Row = 30 To Lines.Length - 1
            Dim Cells = Lines(Row).Split(vbTab)
            ' The fourth and fifth tab-separated fields are each lowered by 15. CSng and CStr both
            ' use the current culture, so the rewritten numbers keep the same format.
            Cells(3) = CStr(CSng(Cells(3)) - 15)
            Cells(4) = CStr(CSng(Cells(4)) - 15)
            Lines(Row) = String.Join(vbTab, Cells)
        Next
        ' The file goes into the test's own WEATHER folder, which the Screens setup made current,
        ' so Choose can find "Colder" among the locations.
        File.WriteAllLines(Path.Combine("WEATHER", "Colder.txt"), Lines)
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Dim SampleTower = xTowerEnergyTotal_Old

        Forms.frm_Output.Cmd_ToInputScreen.PerformClick()
        Settle()
        Choose(Forms.frm_Input.txt_Location, "Colder")
        ' Picking a new location must leave WeatherLoaded at "No", so the next run does not reuse
        ' the weather read for Sample.
        Assert.That(WeatherLoaded, [Is].EqualTo("No"))
        EnterSystem("Water-Cooled", 1, "Colder")
        EnterSchedules()
        Assert.That(xTowerEnergyTotal_Old, [Is].LessThan(SampleTower))
    End Sub

    <Test>
    Public Sub ExportHoldsTheEnteredInputsAndTheTotals()
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Dim Target = Path.Combine(Directory.GetCurrentDirectory(), "results")
        ' PickFile makes the base class's timer type this path into the file dialog and press Open
        ' or Save. The export is then read back with ".txt" appended.
        PickFile = Target
        Forms.frm_Output.cmd_Export.PerformClick()
        Settle()
        Assert.That(Messages, Has.Member("File exported to the folder"))
        Dim Exported = File.ReadAllText(Target & ".txt")
        Assert.That(Exported, Does.Contain("Location_Old,Sample"))
        Assert.That(Exported, Does.Contain("CoolType_Old,Water-Cooled"))
        ' The totals are searched for in their default CStr string form.
        Assert.That(Exported, Does.Contain(CStr(ChillerEnergyTotal_Old)))
        Assert.That(Exported, Does.Contain(CStr(PumpEnergyTotal_Old)))
    End Sub

    <Test>
    Public Sub ReturningToTheInputScreenRunsTheNewSystem()
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Dim OneChiller = ChillerEnergyTotal_Old
        Forms.frm_Output.Cmd_ToInputScreen.PerformClick()
        Settle()
        Dim Input = Forms.frm_Input
        Assert.That(Input.Visible, [Is].True)
        Assert.That(Input.cbo_NC.Text, [Is].EqualTo("1"))
        EnterSystem("Water-Cooled", 2)
        EnterSchedules()
        Assert.That(NC_Old, [Is].EqualTo(2))
        Assert.That(Forms.frm_Output.txt_NC_Output.Text, [Is].EqualTo("2"))
        Assert.That(ChillerEnergyTotal_Old, [Is].Not.EqualTo(OneChiller))
    End Sub

    <Test>
    Public Sub DetailsScreensOpenWithTheFiguresAndReturn()
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Dim Output = Forms.frm_Output
        Output.cmd_CurrentChillerSummary.PerformClick()
        Settle()
        Assert.That(Output.Visible, [Is].False)
        ' The chiller summary must show the same total as the global, grouped and without
        ' decimals.
        Assert.That(Forms.frm_CurrentChiller.txt_EnergyTotal0.Text, [Is].EqualTo(Format(ChillerEnergyTotal_Old, "##,##0")))
        Forms.frm_CurrentChiller.cmd_Return.PerformClick()
        Settle()
        Assert.That(Forms.frm_Output.Visible, [Is].True)
        Dim Tower = xTowerEnergyTotal_Old
        Output.cmd_CurrentTowerSummary.PerformClick()
        Settle()
        ' Opening the tower summary must leave the tower total unchanged.
        Assert.That(xTowerEnergyTotal_Old, [Is].EqualTo(Tower))
        Forms.frm_CurrentTower.cmd_Return.PerformClick()
        Output.cmd_CurrentPump.PerformClick()
        Settle()
        Assert.That(PumpEnergyTotal_Old, [Is].GreaterThan(0))
        Forms.frm_CurrentPump.cmd_Return.PerformClick()
        Settle()
        Assert.That(Forms.frm_Output.Visible, [Is].True)
        Output.cmd_ShowSystemGraphic.PerformClick()
        ' PictureBox1 has no PerformClick, so ClickOn raises its Click directly before the graphic
        ' and help screens are checked.
        ClickOn(Output.PictureBox1)
        Settle()
        Assert.That(Forms.frm_SystemGraphicOutput.Visible, [Is].True)
        Assert.That(Forms.frm_HelpOutput.TextBox1.Text, Does.StartWith("Output Screen"))
    End Sub

    <Test>
    Public Sub NaturalGasEngineCurveMeetsItsDesignEfficiencyAtFullLoad()
        ' The Compressor argument replaces the default centrifugal choice for every chiller.
        EnterSystem("Water-Cooled", 1, Compressor:="NG Engine")
        EnterSchedules()
        Assert.That(Forms.frm_Output.Visible, [Is].True)
        ' Entries 1 to 6 of row 0 are summed and must match entry 7 to within 0.01.
        Dim FullLoad = EfficiencyData(0, 1) + EfficiencyData(0, 2) + EfficiencyData(0, 3) + EfficiencyData(0, 4) + EfficiencyData(0, 5) + EfficiencyData(0, 6)
        Assert.That(FullLoad, [Is].EqualTo(EfficiencyData(0, 7)).Within(0.01))
    End Sub

End Class
