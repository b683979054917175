''' <summary>
''' Shows the yearly energy and cost savings for the chiller, cooling tower and pumps, computed once
''' when the form loads from shared totals. Each kWh saving is the old total minus the new total,
''' priced at ElecCost. The chiller gas figure is the negated MMBtu total, priced at NGCost. Tower
''' boxes are hidden for air-cooled systems. The MMBtu boxes appear only when at least one of the
''' first NC chillers is a natural-gas engine. Buttons open the savings graphic or help, or hide the
''' form.
''' </summary>
Public Class frm_SavingsSummary

    Private Chiller As Integer

    Private Sub cmd_SavingsGraphic_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_SavingsGraphic.Click
        'Go to the GraphicResults
        frm_SavingsGraphicNew.Dispose()
        ' Touching the default form instance after Dispose makes a new instance, so the graphic
        ' opens fresh rather than in its earlier state.
        frm_SavingsGraphicNew.Refresh()
        frm_SavingsGraphicNew.Visible = True
    End Sub

    Private Sub frm_SavingsSummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'change the form name if the savings data file is being used
        If SavedData_YN = "Yes" Then
            Me.Text = Me.Text + " : " + SavedDataFileName
        End If

        'if Air-Cooled, hide the tower savings
        If CoolType = "Air-Cooled" Then
            txt_TowerkWh.Visible = False
            txt_TowerCost.Visible = False
        End If

        'Is an NG engine chiller active?
        For Chiller = 0 To NC - 1
            'only display Btu if an NG chiller is active
            If Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR" Then
                ' Visibility is only switched on here, never off, so otherwise these boxes keep
                ' their designer setting.
                txt_ChillerMMBtu.Visible = True
                txt_TotalMMBtu.Visible = True
            End If
        Next Chiller

        'fill in the saving textboxes
        txt_ChllerkWh.Text = Format((ChillerEnergyTotal_Old - ChillerkWhTotal), "#,##0")
        txt_ChillerMMBtu.Text = Format((-1 * ChillerMMBtuTotal), "#,##0")
        ' Example: old 10,000 kWh, new 8,000, ElecCost 0.10, ChillerMMBtuTotal 50, NGCost 5 gives
        ' 200 − 250 = −50, shown with no decimals.
        txt_ChillerCost.Text = FormatCurrency(((ChillerEnergyTotal_Old - ChillerkWhTotal) * ElecCost) + (-1 * ChillerMMBtuTotal * NGCost), 0)

        txt_TowerkWh.Text = Format((xTowerEnergyTotal_Old - xTowerEnergyTotal), "#,##0")
        txt_TowerCost.Text = FormatCurrency(((xTowerEnergyTotal_Old - xTowerEnergyTotal) * ElecCost), 0)

        txt_PumpkWh.Text = Format((PumpEnergyTotal_Old - PumpEnergyTotal), "#,##0")
        txt_PumpCost.Text = FormatCurrency(((PumpEnergyTotal_Old - PumpEnergyTotal) * ElecCost), 0)

        ' The tower term is summed even when its own boxes are hidden for air-cooled systems.
        txt_TotalkWh.Text = Format(((ChillerEnergyTotal_Old - ChillerkWhTotal) + (xTowerEnergyTotal_Old - xTowerEnergyTotal) + (PumpEnergyTotal_Old - PumpEnergyTotal)), "#,##0")
        txt_TotalMMBtu.Text = Format((-1 * ChillerMMBtuTotal), "#,##0")
        txt_TotalCost.Text = FormatCurrency(((ChillerEnergyTotal_Old - ChillerkWhTotal) * ElecCost) + (-1 * ChillerMMBtuTotal * NGCost) + ((xTowerEnergyTotal_Old - xTowerEnergyTotal) * ElecCost) + ((PumpEnergyTotal_Old - PumpEnergyTotal) * ElecCost), 0)

    End Sub

    Private Sub cmd_Hide_Click()
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub cmd_Help_Click()
        CallHelp()
    End Sub


    Private Sub CallHelp()
    End Sub

    ''' <summary>
    ''' Only hides the form, so the same instance and its filled values remain for the next time it
    ''' is shown.
    ''' </summary>
    Private Sub cmd_Hide_Click(sender As Object, e As EventArgs) Handles cmd_Hide.Click
        'Hide the form
        Me.Hide()
    End Sub


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        'Bring up the help screen
        frm_HelpSavingsSummary.Visible = True
    End Sub
End Class
