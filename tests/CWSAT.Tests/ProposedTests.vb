''' <summary>
''' Carries a current system through the Savings Measures and New Input screens to the New Output
''' and Savings Summary screens. The proposed totals in the globals are compared with the current
''' ones kept from the Output Screen. Propose is the shared path: it expects the Output Screen
''' already open and can install variable-speed drives. It accepts each New Input frame as it stands
''' and keeps the same chillers. Tests then check the savings figures, the proposed detail screens
''' and the way back from each.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ProposedTests
    Inherits Screens

    ''' <summary>
    ''' From the Output Screen through Savings Measures (with the given measure, if any) and the
    ''' New Input Screen, keeping the chillers, to the New Output Screen.
    ''' </summary>
    Private Sub Propose(Optional InstallVSD As Boolean = False)
        ' The Output Screen must already be open, as its Savings button starts this path; callers
        ' run EnterSystem and EnterSchedules first.
        Forms.frm_Output.cmd_Savings.PerformClick()
        Settle()
        Dim Measures = Forms.frm_SavingsMeasures
        Assert.That(Measures.Visible, [Is].True)
        ' Choose runs the combo's DropDown and SelectedIndexChanged handlers, so the measure is
        ' recorded as a user's pick would be.
        If InstallVSD Then Choose(Measures.cbo_InstallVSD, "Yes")
        Measures.cmd_InputNew.PerformClick()
        Settle()
        Dim InputNew = Forms.frm_InputNew
        Assert.That(InputNew.Visible, [Is].True)
        ' PerformClick raises Click only on a button that can be selected, so the frames are
        ' accepted in the screen's order. Each click runs its handler at once, so no Settle is
        ' needed between them.
        InputNew.cmd_Basics_OK.PerformClick()
        InputNew.cmd_WaterCooled_OK.PerformClick()
        InputNew.cmd_Tower_OK.PerformClick()
        InputNew.cmd_Pump_OK.PerformClick()
        ' Keeps the current chillers, so without a measure the proposed plant matches the current
        ' one.
        InputNew.cmd_Chillers_Same.PerformClick()
        InputNew.cmd_Output.PerformClick()
        Settle()
    End Sub

    <Test>
    Public Sub WithoutMeasuresTheProposedSystemSavesNothing()
        EnterSystem("Water-Cooled", 2)
        EnterSchedules()
        Propose()
        Assert.That(Forms.frm_OutputNew.Visible, [Is].True)
        ' With no measure chosen, each proposed total must equal its current counterpart exactly.
        Assert.That(ChillerkWhTotal, [Is].EqualTo(ChillerEnergyTotal_Old))
        Assert.That(PumpEnergyTotal, [Is].EqualTo(PumpEnergyTotal_Old))
        Assert.That(xTowerEnergyTotal, [Is].EqualTo(xTowerEnergyTotal_Old))
        Dim Summary = Forms.frm_SavingsSummary
        Assert.That(Summary.Visible, [Is].True)
        ' Zero savings in "#,##0" shows as "0". The cost uses FormatCurrency with no decimals,
        ' such as "$0" under a US culture.
        Assert.That(Summary.txt_TotalkWh.Text, [Is].EqualTo("0"))
        Assert.That(Summary.txt_TotalCost.Text, [Is].EqualTo(FormatCurrency(0, 0)))
    End Sub

    <Test>
    Public Sub VariableSpeedChillersLowerTheProposedChillerEnergy()
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Propose(InstallVSD:=True)
        Assert.That(ChillerkWhTotal, [Is].LessThan(ChillerEnergyTotal_Old))
        Assert.That(CurrentkWhTotal, [Is].EqualTo(ChillerkWhTotal + PumpEnergyTotal + xTowerEnergyTotal))
        ' Savings are current minus proposed; 500,000 less 420,000 would show as "80,000".
        Assert.That(Forms.frm_SavingsSummary.txt_ChllerkWh.Text, [Is].EqualTo(Format(ChillerEnergyTotal_Old - ChillerkWhTotal, "#,##0")))
        Assert.That(Forms.frm_OutputNew.txt_ChillerkWhTotal.Text, [Is].EqualTo(Format(ChillerkWhTotal, "#,##0")))

        Forms.frm_SavingsSummary.cmd_SavingsGraphic.PerformClick()
        Settle()
        Dim Graphic = Forms.frm_SavingsGraphicNew
        Assert.That(Graphic.TotalProposedEnergy.Text, [Is].EqualTo(Format(CurrentkWhTotal, "#,##0")))
        ' The second series of the energy graph is expected to hold exactly one point.
        Assert.That(Graphic.EnergyGraph.Series(1).Points.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub ProposedDetailsScreensShowTheProposedFiguresAndReturn()
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Propose(InstallVSD:=True)
        Dim OutputNew = Forms.frm_OutputNew
        OutputNew.cmd_ProposedChillerSummary.PerformClick()
        Settle()
        Dim Chiller = Forms.frm_ProposedChiller
        Assert.That(Chiller.Visible And Not OutputNew.Visible, [Is].True)
        ' Cell (0, 10) of Chiller_Energy is expected in txt_Energy0100, grouped and without
        ' decimals.
        Assert.That(Chiller.txt_Energy0100.Text, [Is].EqualTo(Format(Chiller_Energy(0, 10), "##,##0")))
        Assert.That(Chiller.txt_EnergyTotal0.Text, [Is].EqualTo(Format(ChillerkWhTotal, "##,##0")))
        Chiller.cmd_Return.PerformClick()
        Settle()
        Assert.That(Forms.frm_OutputNew.Visible, [Is].True)
        Forms.frm_OutputNew.cmd_ProposedPump.PerformClick()
        Settle()
        Assert.That(Forms.frm_ProposedPump.Visible, [Is].True)
        Forms.frm_ProposedPump.cmd_Return.PerformClick()
        Forms.frm_OutputNew.cmd_ProposedTowerSummary.PerformClick()
        Settle()
        Assert.That(Forms.frm_ProposedTower.Visible, [Is].True)
        Forms.frm_ProposedTower.cmd_Return.PerformClick()
        Settle()
        Forms.frm_OutputNew.cmd_ShowSystemGraphic.PerformClick()
        Assert.That(Forms.frm_SystemGraphic.Visible, [Is].True)
        ' Going back from the New Output Screen leads to the New Input Screen, not the first Input
        ' Screen.
        Forms.frm_OutputNew.Cmd_ToInputScreen.PerformClick()
        Settle()
        Assert.That(Forms.frm_InputNew.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub FreeCoolingWithAHeatExchangerTakesTheApproachShown()
        EnterSystem("Water-Cooled", 1)
        EnterSchedules()
        Forms.frm_Output.cmd_Savings.PerformClick()
        Settle()
        Dim Measures = Forms.frm_SavingsMeasures
        Choose(Measures.cbo_FreeCool_YN, "Yes")
        Choose(Measures.cbo_HEX_YN, "Yes")
        ' Turning on the heat exchanger must put 10 both in the combo's text and in HEXTemp.
        Assert.That(Measures.cbo_HEXTemp.Text, [Is].EqualTo("10"))
        Assert.That(HEXTemp, [Is].EqualTo(10))
    End Sub

End Class
