''' <summary>
''' Sums the per-bin tower hours and energy from the shared Old_Tower_Hours and Old_Tower_Energy
''' arrays into six bands and a grand total, then shows them in text boxes. It also shows the stored
''' tower and fan settings and the unmet hours. Each band total is a field that starts at zero and
''' only grows, so the sums are right only when Load runs once per form instance.
''' </summary>
Public Class frm_CurrentTower

    ''' <summary>
    ''' Loop index shared by all six summing loops; it is reset before each loop starts.
    ''' </summary>
    Dim BinNum As Integer

    Dim TowerHoursTotal_Old As Single
    Dim TowerEnergyTotal_Old As Single

    Dim Bin85 As Single

    Dim Tower_Hours_30_Old As Single
    Dim Tower_Hours_40_Old As Single
    Dim Tower_Hours_50_Old As Single
    Dim Tower_Hours_60_Old As Single
    Dim Tower_Hours_70_Old As Single
    Dim Tower_Hours_80_Old As Single
    Dim Tower_Energy_30_Old As Single
    Dim Tower_Energy_40_Old As Single
    Dim Tower_Energy_50_Old As Single
    Dim Tower_Energy_60_Old As Single
    Dim Tower_Energy_70_Old As Single
    Dim Tower_Energy_80_Old As Single


    Private txt_WB() As Single

    Friend Sub frm_CurrentTower_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When saved data is in use, the saved file's name is appended to the form caption.
        If SavedData_YN = "Yes" Then Text = Text & " : " & SavedDataFileName

        BinNum = 30

        ' Do Until stops before the end value, so each band covers its start bin through end minus
        ' one; this first band adds bins 30 to 34, five bins.
        Do Until BinNum = 35
            Tower_Hours_30_Old = Tower_Hours_30_Old + Old_Tower_Hours(BinNum)
            Tower_Energy_30_Old = Tower_Energy_30_Old + Old_Tower_Energy(BinNum)
            BinNum = BinNum + 1
        Loop

        BinNum = 35

        ' The middle bands span ten bins each; the 40 band adds bins 35 to 44.
        Do Until BinNum = 45
            Tower_Hours_40_Old = Tower_Hours_40_Old + Old_Tower_Hours(BinNum)
            Tower_Energy_40_Old = Tower_Energy_40_Old + Old_Tower_Energy(BinNum)
            BinNum = BinNum + 1
        Loop

        BinNum = 45

        Do Until BinNum = 55
            Tower_Hours_50_Old = Tower_Hours_50_Old + Old_Tower_Hours(BinNum)
            Tower_Energy_50_Old = Tower_Energy_50_Old + Old_Tower_Energy(BinNum)
            BinNum = BinNum + 1
        Loop

        BinNum = 55

        Do Until BinNum = 65
            Tower_Hours_60_Old = Tower_Hours_60_Old + Old_Tower_Hours(BinNum)
            Tower_Energy_60_Old = Tower_Energy_60_Old + Old_Tower_Energy(BinNum)
            BinNum = BinNum + 1
        Loop

        BinNum = 65

        Do Until BinNum = 75
            Tower_Hours_70_Old = Tower_Hours_70_Old + Old_Tower_Hours(BinNum)
            Tower_Energy_70_Old = Tower_Energy_70_Old + Old_Tower_Energy(BinNum)
            BinNum = BinNum + 1
        Loop

        BinNum = 75

        ' The last band adds bins 75 to 120, 46 bins, so both arrays must accept index 120.
        Do Until BinNum = 121
            Tower_Hours_80_Old = Tower_Hours_80_Old + Old_Tower_Hours(BinNum)
            Tower_Energy_80_Old = Tower_Energy_80_Old + Old_Tower_Energy(BinNum)
            BinNum = BinNum + 1
        Loop

        ' The grand totals add the six band sums rather than rescanning the arrays, so they cover
        ' exactly bins 30 to 120.
        TowerHoursTotal_Old = Tower_Hours_30_Old + Tower_Hours_40_Old + _
            Tower_Hours_50_Old + Tower_Hours_60_Old + Tower_Hours_70_Old + _
            Tower_Hours_80_Old

        TowerEnergyTotal_Old = Tower_Energy_30_Old + Tower_Energy_40_Old + _
            Tower_Energy_50_Old + Tower_Energy_60_Old + Tower_Energy_70_Old + _
            Tower_Energy_80_Old

        ' Copies the energy total into xTowerEnergyTotal_Old, which is declared outside this form,
        ' so the value outlives this form.
        xTowerEnergyTotal_Old = TowerEnergyTotal_Old

        ' The "##,##0" format rounds to a whole number with thousands separators; for example,
        ' 12345.6 shows as 12,346.
        txt_Hours0.Text = Format(Tower_Hours_30_Old, "##,##0")
        txt_Hours1.Text = Format(Tower_Hours_40_Old, "##,##0")
        txt_Hours2.Text = Format(Tower_Hours_50_Old, "##,##0")
        txt_Hours3.Text = Format(Tower_Hours_60_Old, "##,##0")
        txt_Hours4.Text = Format(Tower_Hours_70_Old, "##,##0")
        txt_Hours5.Text = Format(Tower_Hours_80_Old, "##,##0")

        txt_HoursTotal.Text = Format(TowerHoursTotal_Old, "##,##0")

        txt_Energy0.Text = Format(Tower_Energy_30_Old, "##,##0")
        txt_Energy1.Text = Format(Tower_Energy_40_Old, "##,##0")
        txt_Energy2.Text = Format(Tower_Energy_50_Old, "##,##0")
        txt_Energy3.Text = Format(Tower_Energy_60_Old, "##,##0")
        txt_Energy4.Text = Format(Tower_Energy_70_Old, "##,##0")
        txt_Energy5.Text = Format(Tower_Energy_80_Old, "##,##0")

        txt_EnergyTotal.Text = Format(TowerEnergyTotal_Old, "##,##0")

        txt_TowerType_Output.Text = TowerType_Old
        txt_TowerNum_Output.Text = TowerNum_Old
        txt_TowerSizing_Output.Text = TowerSizing_Old
        txt_TowerTonnage_Output.Text = TowerTonnage_Old
        txt_FanHP_Output.Text = FanHP_Old
        txt_FanNum_Output.Text = FanNum_Old
        txt_HoursNotMet.Text = Format(Hours_CWT_NotMet_Old, "##,##0")

    End Sub

    Private Sub cmd_Help_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CallHelp()
    End Sub

    Private Sub CallHelp()

    End Sub

    ''' <summary>
    ''' Shows the output form first, then closes and disposes this one, so the band fields are not
    ''' reused.
    ''' </summary>
    Private Sub cmd_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Return.Click
        frm_Output.Show()
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Clicking the picture makes the help form visible.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        frm_HelpCurrentTower.Visible = True
    End Sub

End Class
