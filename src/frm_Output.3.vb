Partial Public Class frm_Output
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the yearly calculation for the current system the first time, or again when the user
    ''' came back through the Input Screen, and keeps the current system's inputs and totals in the
    ''' _Old values before the savings measures change the live ones. Then shows them.
    ''' </summary>
    Private Sub frm_Output_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window header is changed only when SavedData_YN is "Yes"; otherwise it keeps
        ' whatever text it already has.
        If SavedData_YN = "Yes" Then ChangeHeaderText()

        ' Without a rerun, this Load skips the calculation and shows the _Old values from the
        ' earlier run unchanged, so the current system keeps its first figures even after the
        ' savings measures have changed the live values.
        If FirstTimeChiller = 0 Or RerunningFromOutput Then
            RunCalculation()

            ' Everything displayed below reads these _Old copies, never the live values, so they
            ' must be taken here, right after RunCalculation and before anything else changes the
            ' live values.
            NC_Old = NC
            CoolType_Old = CoolType
            Location_Old = ChillerLocation
            CHWT_Old = CHWT
            OADT_Old = OADT
            AC_Source_Old = AC_Source
            Indoor_Old = Indoor
            CAT_Follow_Old = CAT_Follow
            CWT_Old = CWT
            CWT_Follow_Old = CWT_Follow
            TowerType_Old = TowerType
            TowerNum_Old = TowerNum
            TowerSizing_Old = TowerSizing
            TowerTonnage_Old = TowerTonnage
            FanNum_Old = FanNum
            FanHP_Old = FanHP
            Hours_CWT_NotMet_Old = Hours_CWT_NotMet
            CHWVariable_YN_Old = CHWVariable_YN
            CHWPumpFlow_Old = CHWPumpFlow
            CHWPumpEff_Old = CHWPumpEff
            CHWMotorEff_Old = CHWMotorEff
            CHWPumpMotorSize_Old = CHWPumpMotorSize
            CWVariable_YN_Old = CWVariable_YN
            CWPumpFlow_Old = CWPumpFlow
            CWPumpEff_Old = CWPumpEff
            CWMotorEff_Old = CWMotorEff
            CWPumpMotorSize_Old = CWPumpMotorSize
            ' Chiller is the form-level field, and all five slots are copied whatever NC is, so
            ' slots at or beyond NC keep whatever the arrays hold.
            For Chiller = 0 To 4
                Old_Compressor(Chiller) = Compressor(Chiller)
                Old_Capacity(Chiller) = Capacity(Chiller)
                Old_Age(Chiller) = Age(Chiller)
                Old_Capacity_Index(Chiller) = Capacity_Index(Chiller)
                ' The stored full-load efficiency is the user's own FLE figure when FLE_YN is
                ' "Yes"; otherwise it is column 7 of that chiller's EfficiencyData row.
                Old_FLE(Chiller) = If(FLE_YN(Chiller) = "Yes", FLE(Chiller), EfficiencyData(Chiller, 7))
            Next

            ' The details screens hold the rules for the chiller, pump and tower totals; each runs
            ' on a fresh instance that is then let go, so the one the user opens starts afresh.
            frm_CurrentChiller.frm_CurrentChiller_Load(Me, e)
            frm_CurrentChiller.Dispose()
            frm_CurrentPump.frm_CurrentPump_Load(Me, e)
            frm_CurrentPump.Dispose()
            frm_CurrentTower.frm_CurrentTower_Load(Me, e)
            frm_CurrentTower.Dispose()
            ' This sum comes only after the three details Loads have run, in the order shown.
            CurrentEnergyTotal_Old = ChillerEnergyTotal_Old + PumpEnergyTotal_Old + xTowerEnergyTotal_Old
            ' Once cleared, a later Load, such as one after a return from a details screen,
            ' recalculates only if FirstTimeChiller is still 0.
            RerunningFromOutput = False
        End If

        txt_Location_Output.Text = Location_Old
        txt_CoolType_Output.Text = CoolType_Old
        txt_NC_Output.Text = NC_Old
        txt_CHWT_Output.Text = CHWT_Old
        ' Only "Air-Cooled" and "Water-Cooled" are matched, so any other cooling type hides both
        ' frames and the tower frame.
        fra_AirCooledOutput.Visible = (CoolType_Old = "Air-Cooled")
        fra_WaterCooledOutput.Visible = (CoolType_Old = "Water-Cooled")
        fra_TowerOutput.Visible = (CoolType_Old = "Water-Cooled")
        txt_OADT_Output.Text = OADT_Old
        txt_AC_Source_Output.Text = AC_Source_Old
        txt_Indoor_Output.Text = Indoor_Old
        txt_AirFollow_Output.Text = CAT_Follow_Old
        txt_CWT_YN_Output.Text = CWT_YN
        txt_CWT_Output.Text = CWT_Old
        txt_Follow_Output.Text = CWT_Follow_Old
        txt_TowerType_Output.Text = TowerType_Old
        txt_TowerNum_Output.Text = TowerNum_Old
        txt_TowerSizing_Output.Text = TowerSizing_Old
        txt_TowerTonnage_Output.Text = TowerTonnage_Old
        txt_FanNum_Output.Text = FanNum_Old
        txt_FanHP_Output.Text = FanHP_Old
        txt_CHWVariable_YN.Text = CHWVariable_YN_Old
        txt_CHWPumpFlow.Text = CHWPumpFlow_Old
        txt_CHWPumpEff.Text = CHWPumpEff_Old
        txt_CHWMotorEff.Text = CHWMotorEff_Old
        txt_CHWPumpMotorSize.Text = CHWPumpMotorSize_Old
        txt_CWVariable_YN.Text = CWVariable_YN_Old
        txt_CWPumpFlow.Text = CWPumpFlow_Old
        txt_CWPumpEff.Text = CWPumpEff_Old
        txt_CWMotorEff.Text = CWMotorEff_Old
        txt_CWPumpMotorSize.Text = CWPumpMotorSize_Old

        ' Engine-driven chillers use natural gas (MMBtu); the others electricity (kWh).
        Dim ChillerkWh, ChillerMMBtu As Double
        ' These sums start at zero on every Load, so totals from an earlier showing are never
        ' added twice.
        Dim GasChiller As Boolean = False
        For Chiller = 0 To 4
            ' Find searches nested containers too, and indexing (0) assumes each control
            ' fra_Chiller0 to fra_Chiller4 exists; a missing name makes the array empty and throws
            ' an IndexOutOfRangeException.
            found = Controls.Find("fra_Chiller" & Chiller, True)
            ' For example, with NC_Old = 3, the frames of chillers 0, 1 and 2 are shown and 3 and
            ' 4 are hidden.
            found(0).Visible = Chiller < NC_Old
            Controls.Find("txt_Compressor" & Chiller, True)(0).Text = Old_Compressor(Chiller)
            Controls.Find("txt_Capacity" & Chiller, True)(0).Text = Old_Capacity(Chiller)
            Controls.Find("txt_Age" & Chiller, True)(0).Text = Old_Age(Chiller)
            ' For example, an efficiency of 0.6 shows as "0.600".
            Controls.Find("txt_FLE" & Chiller, True)(0).Text = Format(Old_FLE(Chiller), "0.000")
            ' Only counted chillers add energy. Each one's Old_EnergyTotal goes to MMBtu if its
            ' compressor is one of the two engine types, and to kWh otherwise.
            If Chiller < NC_Old Then
                If Old_Compressor(Chiller) = "NG Engine" Or Old_Compressor(Chiller) = "NG Engine w/ HR" Then
                    ChillerMMBtu = ChillerMMBtu + Old_EnergyTotal(Chiller)
                    GasChiller = True
                Else
                    ChillerkWh = ChillerkWh + Old_EnergyTotal(Chiller)
                End If
            End If
        Next
        ' The gas boxes are still filled below, with 0 when no chiller burns gas, but they stay
        ' hidden.
        txt_ChillerMMBtuTotal.Visible = GasChiller
        txt_ChillerMMBtuCostTotal.Visible = GasChiller
        lbl_ChillerMMBtu.Visible = GasChiller
        txt_MMBtuTotal.Visible = GasChiller
        lbl_TotalMMBtu.Visible = GasChiller

        ' "#,##0" rounds to whole units with thousands separators, so 1234567.8 shows as
        ' "1,234,568"; FormatCurrency with 0 digits gives whole units of the current culture's
        ' currency.
        txt_ChillerkWhTotal.Text = Format(ChillerkWh, "#,##0")
        txt_ChillerkWhCostTotal.Text = FormatCurrency(ChillerkWh * ElecCost, 0)
        txt_ChillerMMBtuTotal.Text = Format(ChillerMMBtu, "#,##0")
        txt_ChillerMMBtuCostTotal.Text = FormatCurrency(ChillerMMBtu * NGCost, 0)
        txt_TowerkWhTotal.Text = Format(xTowerEnergyTotal_Old, "#,##0")
        txt_TowerCostTotal.Text = FormatCurrency(xTowerEnergyTotal_Old * ElecCost, 0)
        txt_PumpEnergyTotal.Text = Format(PumpEnergyTotal_Old, "#,##0")
        txt_PumpCostTotal.Text = FormatCurrency(PumpEnergyTotal_Old * ElecCost, 0)
        ' Total energy adds the electric figures only. Gas appears apart from it, and the cost
        ' mixes both: 100,000 kWh at an ElecCost of 0.1 plus 500 MMBtu at an NGCost of 8 gives
        ' 10,000 + 4,000 = 14,000.
        txt_EnergyTotal.Text = Format(ChillerkWh + xTowerEnergyTotal_Old + PumpEnergyTotal_Old, "#,##0")
        txt_MMBtuTotal.Text = Format(ChillerMMBtu, "#,##0")
        txt_CostTotal.Text = FormatCurrency((ChillerkWh + xTowerEnergyTotal_Old + PumpEnergyTotal_Old) * ElecCost + ChillerMMBtu * NGCost, 0)
    End Sub

    ''' <summary>
    ''' This form is only hidden, so when it is shown again Load does not fire again, and the
    ''' figures on screen stay as they are.
    ''' </summary>
    Private Sub cmd_CurrentChillerSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_CurrentChillerSummary.Click
        frm_CurrentChiller.Show()
        Me.Hide()
    End Sub

    Private Sub cmd_CurrentTowerSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_CurrentTowerSummary.Click
        frm_CurrentTower.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Back to the Input Screen to change the entries; the next Output Screen runs the
    ''' calculation again and takes the new figures as the current system.
    ''' </summary>
    Private Sub Cmd_ToInputScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_ToInputScreen.Click
        ' The flag is set before the Input Screen is shown. Close disposes this shown form, so the
        ' next use of frm_Output creates a new instance whose Load runs the calculation again.
        RerunningFromOutput = True
        frm_Input.Show()
        Me.Close()
    End Sub

End Class
