' Shows the results for each proposed chiller at eleven load levels, from 0% to 100% in steps of
' ten. It reads shared arrays that are filled elsewhere and indexed by chiller and by load step.
' It writes each value into a text box found by a name built from the chiller index and a
' three-digit percent suffix. There are five fixed chiller frames, and it shows only as many as
' NC. It also sums energy per chiller and labels gas-engine chillers in MMBtu units and all other
' chillers in kWh units.
Partial Public Class frm_ProposedChiller
    Inherits System.Windows.Forms.Form

    Friend Sub frm_ProposedChiller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The saved file name is appended to the title only when SavedData_YN is exactly "Yes".
        If (SavedData_YN = "Yes") Then
            MyBase.Text = MyBase.Text & " : " & SavedDataFileName
        End If

        ' Captions are numbered from one, so chiller index 0 is shown as "Chiller 1:", followed by
        ' its compressor type and rated tons.
        For Chiller = 0 To NC - 1
            tempcont = "fra_Chiller" & Chiller
            ' Find with True also searches nested containers, and only the first match is used.
            found = Me.Controls.Find(tempcont, True)
            found(0).Text = "Chiller " & Chiller + 1 & ": " & Compressor(Chiller) & " (Rated Capacity: " & Capacity(Chiller) & " tons)"
        Next Chiller
        ' There are five frame slots, fra_Chiller0 to fra_Chiller4, and slots at index NC or above
        ' are hidden; with NC = 3, frames 0 to 2 show and frames 3 and 4 hide.
        For j = 0 To 4
            If (j < NC) Then
                tempcont = "fra_Chiller" & j
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = True
            Else
                tempcont = "fra_Chiller" & j
                found = Me.Controls.Find(tempcont, True)
                found(0).Visible = False
            End If
        Next
        ' tenth2 is the zero-padded load percent used as the suffix of control names.
        Dim tenth2 As String = "000"
        For Chiller = 0 To NC - 1
            ' The total is cleared first so that it holds only the eleven load steps summed below.
            EnergyTotal(Chiller) = 0
            ' As an example, LoadNum 3 gives "030", so the 30% efficiency box of chiller 1 is
            ' named "txt_Eff1030".
            For LoadNum = 0 To 10
                Select Case LoadNum
                    Case 0
                        tenth2 = "000"
                    Case 1
                        tenth2 = "010"
                    Case 2
                        tenth2 = "020"
                    Case 3
                        tenth2 = "030"
                    Case 4
                        tenth2 = "040"
                    Case 5
                        tenth2 = "050"
                    Case 6
                        tenth2 = "060"
                    Case 7
                        tenth2 = "070"
                    Case 8
                        tenth2 = "080"
                    Case 9
                        tenth2 = "090"
                    Case 10
                        tenth2 = "100"
                End Select

                tempcont = "txt_Eff" & Chiller & tenth2
                found = Me.Controls.Find(tempcont, True)
                ' Efficiency shows three decimals, power one decimal, and hours and energy show
                ' whole numbers with thousands separators.
                found(0).Text = Format(Chiller_Eff(Chiller, LoadNum), "0.000")
                tempcont = "txt_Hours" & Chiller & tenth2
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = Format(Chiller_Hours(Chiller, LoadNum), "##,##0")
                tempcont = "txt_Power" & Chiller & tenth2
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = Format(Chiller_Power(Chiller, LoadNum), "##,##0.0")
                tempcont = "txt_Energy" & Chiller & tenth2
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = Format(Chiller_Energy(Chiller, LoadNum), "##,##0")
                EnergyTotal(Chiller) = EnergyTotal(Chiller) + Chiller_Energy(Chiller, LoadNum)
            Next LoadNum
            tempcont = "txt_HoursTotal" & Chiller
            found = Me.Controls.Find(tempcont, True)
            ' The hours total comes from Chiller_Hours_Annual, not from the per-step hours shown
            ' above.
            found(0).Text = Format(Chiller_Hours_Annual(Chiller), "##,##0")
            tempcont = "txt_EnergyTotal" & Chiller
            found = Me.Controls.Find(tempcont, True)
            found(0).Text = Format(EnergyTotal(Chiller), "##,##0")
        Next

        'Label energy units on outputs for chillers
        ChillerMMBtuTotal = 0.0#
        ChillerkWhTotal = 0.0#
        For Chiller = 0 To NC - 1
            ' Only the two "NG Engine" compressor strings count toward the MMBtu total, and every
            ' other type counts toward the kWh total, so the two totals never mix units.
            If Compressor(Chiller) = "NG Engine" Or Compressor(Chiller) = "NG Engine w/ HR" Then
                ChillerMMBtuTotal = ChillerMMBtuTotal + EnergyTotal(Chiller)
                tempcont = "lbl_Eff" & Chiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = "[COP]:"
                tempcont = "lbl_Power" & Chiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = "[MMBtu/hr]:"
                tempcont = "lbl_Energy" & Chiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = "[MMBtu]:"
            Else
                ChillerkWhTotal = ChillerkWhTotal + EnergyTotal(Chiller)
                tempcont = "lbl_Eff" & Chiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = "[kW/ton]:"
                tempcont = "lbl_Power" & Chiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = "Power [kW]:"
                tempcont = "lbl_Energy" & Chiller
                found = Me.Controls.Find(tempcont, True)
                found(0).Text = "Energy [kWh]:"
            End If
        Next

        Call ResizeScreen()

    End Sub

    Private Sub ResizeScreen()

    End Sub

    Private Sub cmd_Return_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Return.Click
        ' The form is hidden rather than closed, so it keeps its filled controls when it is shown
        ' again.
        My.Forms.frm_OutputNew.Show()
        Me.Hide()
    End Sub
    Private Sub cmd_Help_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CallHelp()
    End Sub

    Private Sub CallHelp()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        My.Forms.frm_HelpProposedChiller.Visible = True
    End Sub
End Class
