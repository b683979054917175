' Shows a read-only table of each existing chiller's efficiency, hours, power and energy at eleven
' load steps, plus per-chiller and overall energy totals. On load it copies the current chiller
' arrays into the Old_ arrays, labels and shows up to five chiller frames, and then writes
' formatted values into text boxes found by names built at run time. Return reopens the output
' form and closes this one.
Option Strict Off
Option Explicit On
Partial Public Class frm_CurrentChiller
    Inherits System.Windows.Forms.Form

    Friend Sub frm_CurrentChiller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SavedData_YN = "Yes" Then Text = Text & " : " & SavedDataFileName

        Dim Signed As String

        ' The copy runs only on the first load or when rerunning from output. Once
        ' FirstTimeChiller is 1, later loads show the stored Old_ values even if the Chiller_
        ' arrays have changed.
        If FirstTimeChiller = 0 Or RerunningFromOutput Then
            For Chiller = 0 To NC - 1
                For LoadNum = 0 To 10
                    Old_Chiller_Eff(Chiller, LoadNum) = Chiller_Eff(Chiller, LoadNum)
                    Old_Chiller_Hours(Chiller, LoadNum) = Chiller_Hours(Chiller, LoadNum)
                    Old_Chiller_Power(Chiller, LoadNum) = Chiller_Power(Chiller, LoadNum)
                    Old_Chiller_Energy(Chiller, LoadNum) = Chiller_Energy(Chiller, LoadNum)
                    Old_Chiller_Hours_Annual(Chiller) = Chiller_Hours_Annual(Chiller)
                Next LoadNum
            Next Chiller
            FirstTimeChiller = 1

        End If


        For Chiller = 0 To NC - 1
            tempcont = "fra_Chiller" & Chiller
            ' Controls.Find searches nested containers too. Taking found(0) assumes a control with
            ' that exact name exists; otherwise indexing the empty result throws.
            found = Controls.Find(tempcont, True)
            found(0).Text = "Chiller " & (Chiller + 1) & ": " & Old_Compressor(Chiller) & " (Rated Capacity: " & Old_Capacity(Chiller) & " tons)"
        Next Chiller

        ' The designer holds five frames, numbered 0 to 4. Frames at index NC_Old or above are
        ' hidden, so with NC_Old = 3, frames 3 and 4 are hidden.
        For j = 0 To 4
            If j < NC_Old Then
                tempcont = "fra_Chiller" & j
                found = Controls.Find(tempcont, True)
                found(0).Visible = True
            Else
                tempcont = "fra_Chiller" & j
                found = Controls.Find(tempcont, True)
                found(0).Visible = False
            End If
        Next j

        Signed = "000"

        For Chiller = 0 To NC_Old - 1
            Old_EnergyTotal(Chiller) = 0
            For LoadNum = 0 To 10
                ' Signed is the three-digit load percentage used as a control-name suffix. For
                ' example, Chiller 1 at LoadNum 3 gives "030", so the efficiency box is
                ' txt_Eff1030.
                Select Case LoadNum
                    Case 0
                        Signed = "000"
                    Case 1
                        Signed = "010"
                    Case 2
                        Signed = "020"
                    Case 3
                        Signed = "030"
                    Case 4
                        Signed = "040"
                    Case 5
                        Signed = "050"
                    Case 6
                        Signed = "060"
                    Case 7
                        Signed = "070"
                    Case 8
                        Signed = "080"
                    Case 9
                        Signed = "090"
                    Case 10
                        Signed = "100"
                End Select

                tempcont = "txt_Eff" & Chiller & Signed
                found = Controls.Find(tempcont, True)
                found(0).Text = Format$(Old_Chiller_Eff(Chiller, LoadNum), "0.000")

                tempcont = "txt_Hours" & Chiller & Signed
                found = Controls.Find(tempcont, True)
                found(0).Text = Format$(Old_Chiller_Hours(Chiller, LoadNum), "##,##0")

                tempcont = "txt_Power" & Chiller & Signed
                found = Controls.Find(tempcont, True)
                found(0).Text = Format$(Old_Chiller_Power(Chiller, LoadNum), "##,##0.0")

                tempcont = "txt_Energy" & Chiller & Signed
                found = Controls.Find(tempcont, True)
                found(0).Text = Format$(Old_Chiller_Energy(Chiller, LoadNum), "##,##0")

                ' The energy total is summed over all eleven load steps. The hours total comes
                ' from the stored annual figure rather than from a sum of the step hours.
                Old_EnergyTotal(Chiller) = Old_EnergyTotal(Chiller) + Old_Chiller_Energy(Chiller, LoadNum)
            Next LoadNum

            tempcont = "txt_HoursTotal" & Chiller
            found = Controls.Find(tempcont, True)
            found(0).Text = Format$(Old_Chiller_Hours_Annual(Chiller), "##,##0")

            tempcont = "txt_EnergyTotal" & Chiller
            found = Controls.Find(tempcont, True)
            found(0).Text = Format$(Old_EnergyTotal(Chiller), "##,##0")
        Next Chiller

        ' This is the grand energy total over all displayed chillers, built from the per-chiller
        ' sums above. It is kept in a shared variable rather than shown on this form.
        ChillerEnergyTotal_Old = 0
        For Chiller = 0 To NC_Old - 1
            ChillerEnergyTotal_Old = ChillerEnergyTotal_Old + Old_EnergyTotal(Chiller)
        Next Chiller

    End Sub

    Private Sub fra_Chiller_Click(ByVal Index As Integer)
        CallHelp()
    End Sub

    Private Sub CallHelp()

    End Sub

    Private Sub cmd_Help_Click()
        CallHelp()
    End Sub

    Private Sub cmd_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Return.Click
        ' The output form is shown before this form is closed and disposed.
        frm_Output.Show()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Help is shown by making the help form visible.
        frm_HelpCurrentChiller.Visible = True
    End Sub

End Class
