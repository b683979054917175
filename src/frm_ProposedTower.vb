''' <summary>
''' Displays a summary of the proposed cooling tower's run hours and energy, taken from the shared
''' per-bin arrays Tower_Hours and Tower_Energy. On load, the bins are summed into six bands and
''' grand totals, formatted into text boxes, and the tower and fan settings are copied alongside
''' them. The return button goes back to the output form by hiding this one rather than closing it,
''' and clicking the picture opens a help form.
''' </summary>
Public Class frm_ProposedTower

    ''' <summary>
    ''' Loop counter reused by all six banding loops in the load handler.
    ''' </summary>
    Dim BinNum As Integer
    Dim Tower_Hours_30 As Single
    Dim Tower_Hours_40 As Single
    Dim Tower_Hours_50 As Single
    Dim Tower_Hours_60 As Single
    Dim Tower_Hours_70 As Single
    Dim Tower_Hours_80 As Single
    Dim Tower_Energy_30 As Single
    Dim Tower_Energy_40 As Single
    Dim Tower_Energy_50 As Single
    Dim Tower_Energy_60 As Single
    Dim Tower_Energy_70 As Single
    Dim Tower_Energy_80 As Single
    Dim TowerHoursTotal As Single
    Dim TowerEnergyTotal As Single
    Dim Bin85 As Single
    Dim txt_WB() As Single

    Friend Sub frm_ProposedTower_Load(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) Handles MyBase.Load

        If SavedData_YN = "Yes" Then
            Me.Text = Me.Text & " : " & SavedDataFileName
        End If

        'Reset variables that add
        Tower_Hours_30 = 0
        ' Each loop below adds into these accumulators with +, so a leftover value would be
        ' counted again on top of the new sums.
        Tower_Hours_40 = 0
        Tower_Hours_50 = 0
        Tower_Hours_60 = 0
        Tower_Hours_70 = 0
        Tower_Hours_80 = 0
        Tower_Energy_30 = 0
        Tower_Energy_40 = 0
        Tower_Energy_50 = 0
        Tower_Energy_60 = 0
        Tower_Energy_70 = 0
        Tower_Energy_80 = 0
        'Summarize the Tower data

        For BinNum = 30 To 34
            ' Bins 30 to 34 form the first band, which is five bins wide. Later bands take ten
            ' bins each, so bin 47, for example, falls in the 50 band.
            Tower_Hours_30 = Tower_Hours_30 + Tower_Hours(BinNum)
            Tower_Energy_30 = Tower_Energy_30 + Tower_Energy(BinNum)
        Next BinNum

        For BinNum = 35 To 44
            Tower_Hours_40 = Tower_Hours_40 + Tower_Hours(BinNum)
            Tower_Energy_40 = Tower_Energy_40 + Tower_Energy(BinNum)
        Next BinNum

        For BinNum = 45 To 54
            Tower_Hours_50 = Tower_Hours_50 + Tower_Hours(BinNum)
            Tower_Energy_50 = Tower_Energy_50 + Tower_Energy(BinNum)
        Next BinNum

        For BinNum = 55 To 64
            Tower_Hours_60 = Tower_Hours_60 + Tower_Hours(BinNum)
            Tower_Energy_60 = Tower_Energy_60 + Tower_Energy(BinNum)
        Next BinNum

        For BinNum = 65 To 74
            Tower_Hours_70 = Tower_Hours_70 + Tower_Hours(BinNum)
            Tower_Energy_70 = Tower_Energy_70 + Tower_Energy(BinNum)
        Next BinNum

        ' The top band gathers 46 bins, so any hours or energy in bins 75 through 120 land in one
        ' total.
        For BinNum = 75 To 120
            Tower_Hours_80 = Tower_Hours_80 + Tower_Hours(BinNum)
            Tower_Energy_80 = Tower_Energy_80 + Tower_Energy(BinNum)
        Next BinNum

        ' The bands cover bins 30 through 120 with no gaps or overlaps, so this equals the direct
        ' sum of those bins.
        TowerHoursTotal = Tower_Hours_30 + Tower_Hours_40 + Tower_Hours_50 + Tower_Hours_60 + _
                            Tower_Hours_70 + Tower_Hours_80

        xTowerEnergyTotal = Tower_Energy_30 + Tower_Energy_40 + Tower_Energy_50 + Tower_Energy_60 + _
                            Tower_Energy_70 + Tower_Energy_80

        'Output the Tower data
        txt_Hours0.Text = Format(Tower_Hours_30, "##,##0")
        ' The "##,##0" pattern rounds to whole units and groups thousands, so 1234.6 shows as
        ' 1,235.
        txt_Hours1.Text = Format(Tower_Hours_40, "##,##0")
        txt_Hours2.Text = Format(Tower_Hours_50, "##,##0")
        txt_Hours3.Text = Format(Tower_Hours_60, "##,##0")
        txt_Hours4.Text = Format(Tower_Hours_70, "##,##0")
        txt_Hours5.Text = Format(Tower_Hours_80, "##,##0")
        txt_HoursTotal.Text = Format(TowerHoursTotal, "##,##0")

        txt_Energy0.Text = Format(Tower_Energy_30, "##,##0")
        txt_Energy1.Text = Format(Tower_Energy_40, "##,##0")
        txt_Energy2.Text = Format(Tower_Energy_50, "##,##0")
        txt_Energy3.Text = Format(Tower_Energy_60, "##,##0")
        txt_Energy4.Text = Format(Tower_Energy_70, "##,##0")
        txt_Energy5.Text = Format(Tower_Energy_80, "##,##0")
        txt_EnergyTotal.Text = Format(xTowerEnergyTotal, "##,##0")

        'Populate the Tower Data on the output screen
        txt_TowerType_Output.Text = TowerType
        ' Tower and fan settings are shown as the shared values hold them, without number
        ' formatting.
        txt_TowerNum_Output.Text = TowerNum
        txt_TowerSizing_Output.Text = TowerSizing
        txt_TowerTonnage_Output.Text = TowerTonnage
        txt_FanHP_Output.Text = FanHP
        txt_FanNum_Output.Text = FanNum
        txt_LastCounter.Text = LastCounter
        txt_LastCounter.Text = Format(Hours_CWT_NotMet, "##,##0")
    End Sub

   
    Private Sub cmd_Return_Click1(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles cmd_Return.Click
        ' Hide keeps this instance alive. Showing it again does not raise Load, so the band sums
        ' are not recomputed if the bin data changes.
        frm_OutputNew.Show()
        Me.Hide()
    End Sub

    Private Sub cmd_Help_Click1(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs)
        CallHelp()
    End Sub

    Private Sub CallHelp()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Setting Visible opens the help form modelessly, so this form stays usable while help is
        ' open.
        frm_HelpProposedTower.Visible = True

    End Sub
End Class
