Option Strict Off
Option Explicit On

''' <summary>
''' The New Output Screen: the twin of the Output Screen for the proposed system. It is shown
''' together with the Output Screen and the savings summary, and it comes first, so the proposed
''' totals it puts in place are there when the summary loads.
''' </summary>
Partial Public Class frm_OutputNew
    Inherits System.Windows.Forms.Form

    Dim Chiller, ExitYN As Integer
    ''' <summary>
    ''' Stays Nothing until assigned, so it must be checked before it is indexed.
    ''' </summary>
    Dim found() As Control

    ''' <summary>
    ''' InitializeComponent creates and lays out the controls. It must run before any of them is
    ''' read, or they are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs the yearly calculation on the proposed inputs every time the screen loads, with the
    ''' savings measures chosen on the savings screen in force, and puts the proposed chiller, pump
    ''' and tower totals in place for the savings summary, its graphic and the export. Then shows
    ''' the proposed inputs and their energy and cost.
    ''' </summary>
    Private Sub frm_OutputNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SavedData_YN = "Yes" Then ChangeHeaderText()

        ' The live values hold the proposed system. The savings measures are applied only while
        ' RerunningFromOutput is False, which the Output Screen's Load leaves it.
        RunCalculation()

        ' The details screens hold the rules for the proposed chiller, pump and tower totals. A
        ' details screen left hidden by its Return button is let go first, so each Load runs once
        ' on a fresh instance, which is then let go as well; the one the user opens starts afresh.
        frm_ProposedChiller.Dispose()
        frm_ProposedChiller.frm_ProposedChiller_Load(Me, e)
        frm_ProposedChiller.Dispose()
        frm_ProposedPump.Dispose()
        frm_ProposedPump.frm_ProposedPump_Load(Me, e)
        frm_ProposedPump.Dispose()
        frm_ProposedTower.Dispose()
        frm_ProposedTower.frm_ProposedTower_Load(Me, e)
        frm_ProposedTower.Dispose()
        ' The total proposed energy counts electricity only; gas stays in ChillerMMBtuTotal.
        CurrentkWhTotal = ChillerkWhTotal + PumpEnergyTotal + xTowerEnergyTotal
        ' Every caller shows the savings summary right after this screen. It reads these totals in
        ' its Load, so it is let go here and loads afresh even when a caller only shows it.
        frm_SavingsSummary.Dispose()

        txt_Location_Output.Text = ChillerLocation
        txt_CoolType_Output.Text = CoolType
        txt_NC_Output.Text = NC
        txt_CHWT_Output.Text = CHWT
        fra_AirCooledOutput.Visible = (CoolType = "Air-Cooled")
        fra_WaterCooledOutput.Visible = (CoolType = "Water-Cooled")
        fra_TowerOutput.Visible = (CoolType = "Water-Cooled")
        txt_OADT_Output.Text = OADT
        txt_AC_Source_Output.Text = AC_Source
        txt_Indoor_Output.Text = Indoor
        txt_AirFollow_Output.Text = CAT_Follow
        txt_CWT_YN_Output.Text = CWT_YN
        txt_CWT_Output.Text = CWT
        txt_Follow_Output.Text = CWT_Follow
        txt_TowerType_Output.Text = TowerType
        txt_TowerNum_Output.Text = TowerNum
        txt_TowerSizing_Output.Text = TowerSizing
        txt_TowerTonnage_Output.Text = TowerTonnage
        txt_FanNum_Output.Text = FanNum
        txt_FanHP_Output.Text = FanHP
        txt_CHWVariable_YN.Text = CHWVariable_YN
        txt_CHWPumpFlow.Text = CHWPumpFlow
        txt_CHWPumpEff.Text = CHWPumpEff
        txt_CHWMotorEff.Text = CHWMotorEff
        txt_CHWPumpMotorSize.Text = CHWPumpMotorSize
        txt_CWVariable_YN.Text = CWVariable_YN
        txt_CWPumpFlow.Text = CWPumpFlow
        txt_CWPumpEff.Text = CWPumpEff
        txt_CWMotorEff.Text = CWMotorEff
        txt_CWPumpMotorSize.Text = CWPumpMotorSize

        ' Engine-driven chillers use natural gas (MMBtu); the others electricity (kWh). The gas
        ' boxes are shown only when a proposed chiller burns gas.
        Dim GasChiller As Boolean = False
        For Chiller = 0 To 4
            found = Controls.Find("fra_Chiller" & Chiller, True)
            found(0).Visible = Chiller < NC
            Controls.Find("txt_Compressor" & Chiller, True)(0).Text = Compressor(Chiller)
            Controls.Find("txt_Capacity" & Chiller, True)(0).Text = Capacity(Chiller)
            Controls.Find("txt_Age" & Chiller, True)(0).Text = Age(Chiller)
            Controls.Find("txt_FLE" & Chiller, True)(0).Text = Format(If(FLE_YN(Chiller) = "Yes", FLE(Chiller), EfficiencyData(Chiller, 7)), "0.000")
            If Chiller < NC AndAlso (Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR") Then
                GasChiller = True
            End If
        Next
        txt_ChillerMMBtuTotal.Visible = GasChiller
        txt_ChillerMMBtuCostTotal.Visible = GasChiller
        lbl_ChillerMMBtu.Visible = GasChiller
        txt_MMBtuTotal.Visible = GasChiller
        lbl_TotalMMBtu.Visible = GasChiller

        txt_ChillerkWhTotal.Text = Format(ChillerkWhTotal, "#,##0")
        txt_ChillerkWhCostTotal.Text = FormatCurrency(ChillerkWhTotal * ElecCost, 0)
        txt_ChillerMMBtuTotal.Text = Format(ChillerMMBtuTotal, "#,##0")
        txt_ChillerMMBtuCostTotal.Text = FormatCurrency(ChillerMMBtuTotal * NGCost, 0)
        txt_TowerkWhTotal.Text = Format(xTowerEnergyTotal, "#,##0")
        txt_TowerCostTotal.Text = FormatCurrency(xTowerEnergyTotal * ElecCost, 0)
        txt_PumpEnergyTotal.Text = Format(PumpEnergyTotal, "#,##0")
        txt_PumpCostTotal.Text = FormatCurrency(PumpEnergyTotal * ElecCost, 0)
        txt_EnergyTotal.Text = Format(CurrentkWhTotal, "#,##0")
        txt_MMBtuTotal.Text = Format(ChillerMMBtuTotal, "#,##0")
        txt_CostTotal.Text = FormatCurrency(CurrentkWhTotal * ElecCost + ChillerMMBtuTotal * NGCost, 0)
    End Sub

    ''' <summary>
    ''' Each details screen is let go before it is shown, so it loads afresh from the proposed
    ''' results; its Return button shows this screen again.
    ''' </summary>
    Private Sub cmd_ProposedChillerSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ProposedChillerSummary.Click
        frm_ProposedChiller.Dispose()
        frm_ProposedChiller.Show()
        Me.Hide()
    End Sub

    Private Sub cmd_ProposedTowerSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ProposedTowerSummary.Click
        frm_ProposedTower.Dispose()
        frm_ProposedTower.Show()
        Me.Hide()
    End Sub

    Private Sub cmd_ProposedPump_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ProposedPump.Click
        frm_ProposedPump.Dispose()
        frm_ProposedPump.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Back to the New Input Screen to change the proposed entries; the next New Output Screen is
    ''' a fresh one and runs the calculation again.
    ''' </summary>
    Private Sub Cmd_ToInputScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_ToInputScreen.Click
        frm_InputNew.Show()
        Me.Close()
    End Sub

    Private Sub cmd_ShowSystemGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ShowSystemGraphic.Click
        ' The graphic of the proposed system opens alongside this screen, which stays visible. It
        ' reads the live values in its Load, so one left open from an earlier run is let go first.
        frm_SystemGraphic.Dispose()
        frm_SystemGraphic.Visible = True
    End Sub

    Private Sub cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        ' End stops the program at once, without the usual form closing events, so unsaved data is
        ' lost.
        ExitYN = CInt(MsgBox("Are you sure you want to exit the program? (You may want to save your data.)", vbYesNo))
        If ExitYN = vbYes Then
            End
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        frm_HelpOutputNew.Visible = True
    End Sub

    Public Sub ChangeHeaderText()
        Me.Text = "New Output Screen : " & SavedDataFileName
    End Sub

End Class
