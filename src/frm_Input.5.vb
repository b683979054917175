Partial Public Class frm_Input
    Inherits System.Windows.Forms.Form
    'Program For Input Data

#Region "Current Chillers"


    ''' <summary>
    ''' Checks every chiller before locking the chiller section. The first missing entry shows a
    ''' message and stops, so nothing gets locked. Then the entries are stored, each chiller's
    ''' Capacity_Index is worked out from its capacity, and a tower not sized in tons is sized to
    ''' the chillers.
    ''' </summary>
    Private Sub cmd_Chillers_OK_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Chillers_OK.Click
        'To check if chiller information was entered 
        ' Control names are numbered from 1, so chiller n uses array index n - 1.
        For Chiller = 1 To NC
            tempcont = "cbo_Compressor" & Chiller
            found = Controls.Find(tempcont, True)
            If found(0).Text = "" Then
                MsgBox("Please provide the Compressor Type")
                Exit Sub
            End If

            tempcont = "cbo_FLE_YN" & Chiller
            found = Controls.Find(tempcont, True)
            If found(0).Text = "" Then
                MsgBox("Please provide whether the chiller full load efficiency is known")
                Exit Sub
            End If

            tempcont = "cbo_Capacity" & Chiller
            found = Controls.Find(tempcont, True)
            If found(0).Text = "" Then
                MsgBox("Please select a capacity for the chiller.")
                Exit Sub
            End If

            tempcont = "cbo_Age" & Chiller
            found = Controls.Find(tempcont, True)
            If found(0).Text = "" Then
                MsgBox("Please select a Age for the chiller.")
                Exit Sub
            End If

            ' FLE is required only when FLE_YN is "Yes".
            If FLE_YN(Chiller - 1) = "Yes" Then
                tempcont = "cbo_FLE" & Chiller
                found = Controls.Find(tempcont, True)
                If found(0).Text = "" Then
                    MsgBox("Please select a FLE for the chiller.")
                    Exit Sub
                End If
            End If
        Next

        ' The boxes are stored again, as they show, so the globals match the screen however the
        ' boxes were filled.
        For Chiller = 1 To NC
            tempcont = "cbo_Compressor" & Chiller
            found = Controls.Find(tempcont, True)
            Compressor(Chiller - 1) = found(0).Text

            tempcont = "cbo_FLE_YN" & Chiller
            found = Controls.Find(tempcont, True)
            FLE_YN(Chiller - 1) = found(0).Text

            tempcont = "cbo_Capacity" & Chiller
            found = Controls.Find(tempcont, True)
            Capacity(Chiller - 1) = found(0).Text

            tempcont = "cbo_Age" & Chiller
            found = Controls.Find(tempcont, True)
            Age(Chiller - 1) = found(0).Text

            If FLE_YN(Chiller - 1) = "Yes" Then
                tempcont = "cbo_FLE" & Chiller
                found = Controls.Find(tempcont, True)
                FLE(Chiller - 1) = found(0).Text
            End If

            ' Worked out afresh each time: the row depends on the compressor, the cooling type and
            ' whether the full-load efficiency is known, which may have changed since the capacity
            ' was chosen.
            Capacity_Index(Chiller - 1) = GetCapacityIndex(Chiller)
        Next

        For Chiller = 0 To NC - 1
            If FLE_YN(Chiller) = "Yes" Then
                If FLE(Chiller) = 0 Then
                    MsgBox("Please select a FLE for the chiller.")
                    Exit Sub
                End If
            End If

            If Capacity(Chiller) = 0 Then
                MsgBox("Please select a capacity for the chiller.")
                Exit Sub
            End If

            ' An age of zero passes. Only negative ages are rejected.
            If Age(Chiller) < 0 Then
                MsgBox("Please select a Age for the chiller.")
                Exit Sub
            End If
        Next

        ' A tower sized by hp, or of unknown size, is taken to match the capacity of the
        ' chillers, as cbo_TowerSizing tells the user; the tower calculation divides by the tower
        ' tonnage. For an unknown size the fan hp is estimated from that tonnage.
        If CoolType = "Water-Cooled" And TowerSizing <> "Tons" And TowerNum > 0 Then
            ChillerTonnageTotal = 0
            For Chiller = 0 To NC - 1
                ChillerTonnageTotal = ChillerTonnageTotal + Capacity(Chiller)
            Next
            TowerTonnage = ChillerTonnageTotal / TowerNum
            FanHP = GetFanHP(TowerTonnage)
        End If

        ' Locking the count keeps NC matched to the chillers just checked.
        cbo_NC.Enabled = False

        fra_Cost.Visible = True

        cmd_OpSchedule.Visible = True

        ' All five control sets are disabled whatever NC is. Find searches nested controls, and
        ' found(0) assumes each named control exists.
        For Chiller = 1 To 5
            tempcont = "cbo_FLE" & Chiller
            found = Controls.Find(tempcont, True)
            found(0).Enabled = False

            tempcont = "cbo_Capacity" & Chiller
            found = Controls.Find(tempcont, True)
            found(0).Enabled = False

            tempcont = "cbo_Age" & Chiller
            found = Controls.Find(tempcont, True)
            found(0).Enabled = False

            tempcont = "cbo_FLE_YN" & Chiller
            found = Controls.Find(tempcont, True)
            found(0).Enabled = False

            tempcont = "cbo_Compressor" & Chiller
            found = Controls.Find(tempcont, True)
            found(0).Enabled = False
        Next

        fra_CurrentChiller.Enabled = False

    End Sub

    Private Sub cmd_Help_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CallHelp()
    End Sub
    Private Sub CallHelp()

    End Sub
#End Region

#Region "TowerSizing"

    Private Sub cbo_TowerSizing_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TowerSizing.DropDown
        ' The list is rebuilt on every drop-down, so it is cleared first to avoid duplicate
        ' entries.
        cbo_TowerSizing.Items.Clear()
        cbo_TowerSizing.Items.Add("hp")
        cbo_TowerSizing.Items.Add("Tons")
        cbo_TowerSizing.Items.Add("Unknown")
    End Sub

    Private Sub cbo_TowerSizing_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TowerSizing.SelectedIndexChanged

        TowerSizing = cbo_TowerSizing.Text

        ' Only the input that matches the chosen sizing mode is shown.
        If TowerSizing = "Tons" Then
            cbo_FanHP.Visible = False
            lbl_FanHP.Visible = False
            cbo_TowerTonnage.Visible = True
            lbl_TowerTonnage.Visible = True
        ElseIf TowerSizing = "hp" Then
            cbo_TowerTonnage.Visible = False
            lbl_TowerTonnage.Visible = False
            cbo_FanHP.Visible = True
            lbl_FanHP.Visible = True
        ElseIf TowerSizing = "Unknown" Then
            ' With "Unknown" neither tonnage nor hp is entered; only the fan count is asked for.
            cbo_TowerTonnage.Visible = False
            lbl_TowerTonnage.Visible = False
            cbo_FanHP.Visible = False
            lbl_FanHP.Visible = False
            ' Not repeated while frm_Input_Load puts the stored sizing back.
            If Not Filling Then MsgBox("The tower will be sized to match the capacity of the chiller(s).")
            cbo_FanNum.Visible = True
            lbl_FanNum1.Visible = True
        End If

    End Sub
#End Region

#Region "TowerTonnage"
    Private Sub cbo_FanHP_DropDown1() Handles cbo_FanHP.DropDown

    End Sub
    Private Sub cbo_TowerTonnage_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TowerTonnage.DropDown
        ' Cleared for the same reason as the sizing list. The steps widen from 5 to 100 tons as
        ' the size grows.
        cbo_TowerTonnage.Items.Clear()
        cbo_TowerTonnage.Items.Add(20)
        cbo_TowerTonnage.Items.Add(25)
        cbo_TowerTonnage.Items.Add(30)
        cbo_TowerTonnage.Items.Add(35)
        cbo_TowerTonnage.Items.Add(40)
        cbo_TowerTonnage.Items.Add(45)
        cbo_TowerTonnage.Items.Add(50)
        cbo_TowerTonnage.Items.Add(55)
        cbo_TowerTonnage.Items.Add(60)
        cbo_TowerTonnage.Items.Add(65)
        cbo_TowerTonnage.Items.Add(70)
        cbo_TowerTonnage.Items.Add(75)
        cbo_TowerTonnage.Items.Add(80)
        cbo_TowerTonnage.Items.Add(85)
        cbo_TowerTonnage.Items.Add(90)
        cbo_TowerTonnage.Items.Add(95)
        cbo_TowerTonnage.Items.Add(100)
        cbo_TowerTonnage.Items.Add(110)
        cbo_TowerTonnage.Items.Add(120)
        cbo_TowerTonnage.Items.Add(130)
        cbo_TowerTonnage.Items.Add(140)
        cbo_TowerTonnage.Items.Add(150)
        cbo_TowerTonnage.Items.Add(160)
        cbo_TowerTonnage.Items.Add(170)
        cbo_TowerTonnage.Items.Add(180)
        cbo_TowerTonnage.Items.Add(190)
        cbo_TowerTonnage.Items.Add(200)
        cbo_TowerTonnage.Items.Add(210)
        cbo_TowerTonnage.Items.Add(220)
        cbo_TowerTonnage.Items.Add(230)
        cbo_TowerTonnage.Items.Add(240)
        cbo_TowerTonnage.Items.Add(250)
        cbo_TowerTonnage.Items.Add(260)
        cbo_TowerTonnage.Items.Add(270)
        cbo_TowerTonnage.Items.Add(280)
        cbo_TowerTonnage.Items.Add(290)
        cbo_TowerTonnage.Items.Add(300)
        cbo_TowerTonnage.Items.Add(325)
        cbo_TowerTonnage.Items.Add(350)
        cbo_TowerTonnage.Items.Add(375)
        cbo_TowerTonnage.Items.Add(400)
        cbo_TowerTonnage.Items.Add(425)
        cbo_TowerTonnage.Items.Add(450)
        cbo_TowerTonnage.Items.Add(475)
        cbo_TowerTonnage.Items.Add(500)
        cbo_TowerTonnage.Items.Add(550)
        cbo_TowerTonnage.Items.Add(600)
        cbo_TowerTonnage.Items.Add(650)
        cbo_TowerTonnage.Items.Add(700)
        cbo_TowerTonnage.Items.Add(750)
        cbo_TowerTonnage.Items.Add(800)
        cbo_TowerTonnage.Items.Add(850)
        cbo_TowerTonnage.Items.Add(900)
        cbo_TowerTonnage.Items.Add(950)
        cbo_TowerTonnage.Items.Add(1000)
        cbo_TowerTonnage.Items.Add(1100)
        cbo_TowerTonnage.Items.Add(1200)
        cbo_TowerTonnage.Items.Add(1300)
        cbo_TowerTonnage.Items.Add(1400)
        cbo_TowerTonnage.Items.Add(1500)
        cbo_TowerTonnage.Items.Add(1600)
        cbo_TowerTonnage.Items.Add(1700)
        cbo_TowerTonnage.Items.Add(1800)
        cbo_TowerTonnage.Items.Add(1900)
        cbo_TowerTonnage.Items.Add(2000)
        cbo_TowerTonnage.Items.Add(2100)
        cbo_TowerTonnage.Items.Add(2200)
        cbo_TowerTonnage.Items.Add(2300)
        cbo_TowerTonnage.Items.Add(2400)
        cbo_TowerTonnage.Items.Add(2500)
        cbo_TowerTonnage.Items.Add(2600)
        cbo_TowerTonnage.Items.Add(2700)
        cbo_TowerTonnage.Items.Add(2800)
        cbo_TowerTonnage.Items.Add(2900)
        cbo_TowerTonnage.Items.Add(3000)
    End Sub
    Private Sub cbo_TowerTonnage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TowerTonnage.SelectedIndexChanged
        TowerTonnage = cbo_TowerTonnage.Text
        cbo_FanType.Visible = True
        lbl_FanType.Visible = True

        ' This uses the fan type known now; FanHP is recomputed when a fan type is picked.
        FanHP = GetFanHP(TowerTonnage)

    End Sub
#End Region

#Region "FanHP"

    ''' <summary>
    ''' In hp mode this returns the entered FanHP. Otherwise it estimates hp from tonnage and snaps
    ''' it to the nearest standard motor size.
    ''' </summary>
    Private Function GetFanHP(ByVal TowerTonnage As Single)
        'To calculate fan hp

        Dim FanHP1 As Object
        Dim i As Single

        'Input table for cbo_FanHP
        Dim cbo_FanHPtable(18)
        cbo_FanHPtable(0) = 0.5
        cbo_FanHPtable(1) = 1
        cbo_FanHPtable(2) = 1.5
        cbo_FanHPtable(3) = 2
        cbo_FanHPtable(4) = 3
        cbo_FanHPtable(5) = 5
        cbo_FanHPtable(6) = 7.5
        cbo_FanHPtable(7) = 10
        cbo_FanHPtable(8) = 15
        cbo_FanHPtable(9) = 20
        cbo_FanHPtable(10) = 25
        cbo_FanHPtable(11) = 30
        cbo_FanHPtable(12) = 40
        cbo_FanHPtable(13) = 50
        cbo_FanHPtable(14) = 60
        cbo_FanHPtable(15) = 75
        cbo_FanHPtable(16) = 100
        cbo_FanHPtable(17) = 125

        If TowerSizing = "hp" Then 'User know the fanhp
            FanHP1 = FanHP
        Else
            ' Guards the division below. It also writes 1 back into the shared FanNum.
            If FanNum = 0 Then FanNum = 1 'The default value of FanNum is 1

            ' Gives 0.065 hp per ton, split across the fans. For example, 300 tons with 1 axial
            ' fan gives 19.5 hp, and a centrifugal fan gives 39 hp.
            FanHP1 = 0.065 * TowerTonnage / FanNum
            If FanType = "Centrifugal" Then
                'Centrifugal hp is twice axial hp
                FanHP1 = FanHP1 * 2
            End If

            'See which fanhp expression from the cbo_FanHPtable produce the closest hp to FanHP1
            For i = 0 To 17
                ' The bounds are strict, so an estimate equal to a table size, or below 0.5, is
                ' returned unchanged.
                If FanHP1 > cbo_FanHPtable(i) And FanHP1 < cbo_FanHPtable(i + 1) Then
                    ' Nearest is judged by ratio, not difference. For 19.5 hp, 19.5/15 = 1.3
                    ' against 20/19.5 = 1.03, so 20 is chosen. A tie goes to the larger size.
                    If FanHP1 / cbo_FanHPtable(i) < cbo_FanHPtable(i + 1) / FanHP1 Then

                        FanHP1 = cbo_FanHPtable(i)
                        Exit For
                    Else
                        FanHP1 = cbo_FanHPtable(i + 1)
                        Exit For
                    End If

                End If
            Next
        End If

        GetFanHP = FanHP1
    End Function

    Private Sub cbo_FanHP_Click1()

    End Sub
#End Region

#Region "Fan Information"
    Private Sub cbo_FanType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FanType.SelectedIndexChanged
        FanType = cbo_FanType.Text

        'Set FanType default value as axial.
        If FanType = "Unknown" Then
            ' Mapped before GetFanHP so an unknown type is estimated as axial, without the
            ' doubling.
            FanType = "Axial"
        End If

        ' Recomputed because the fan type can double the estimate.
        FanHP = GetFanHP(TowerTonnage)

        ' Only variable speed towers ask for the fan count; other towers can be confirmed straight
        ' away.
        If TowerType = "Tower With Variable Speed Motor(s)" Then
            'If mult speed fans are employed then the number of fans can be changed, ask how many fans there are.
            cbo_FanNum.Visible = True
            lbl_FanNum1.Visible = True
        Else
            cmd_Tower_OK.Visible = True
            cmd_Tower_OK.Focus()
        End If
    End Sub

    Private Sub cbo_FanType_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FanType.DropDown
        cbo_FanType.Items.Clear()
        cbo_FanType.Items.Add("Unknown")
        cbo_FanType.Items.Add("Axial")
        cbo_FanType.Items.Add("Centrifugal")
    End Sub

    Private Sub cbo_FanNum_Click1()

    End Sub
#End Region

#Region "FLE"

    Private Sub cbo_FLE1_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FLE1.DropDown, cbo_FLE2.DropDown, cbo_FLE3.DropDown, cbo_FLE4.DropDown, cbo_FLE5.DropDown
        'Clear the cbo_FLE.
        Dim tempi As Integer = sender.name.Substring(7, 1)
        tempcont = "cbo_FLE" & tempi
        found = Controls.Find(tempcont, True)
        Dim sndcls As ComboBox = found(0)
        sndcls.Items.Clear()

        For j = 20 To 300 'FLE ranges from (0.20 to 3.00)
            sndcls.Items.Add(j * 0.01)
        Next
    End Sub

#End Region

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        frm_HelpInputNew.Visible = True
    End Sub

#Region "Energy Cost"
    ''' <summary>
    ''' A number typed in the box is stored at once, so the cost is kept whichever way the screen
    ''' is left. Text that is not a number is left for the check when the box is left.
    ''' </summary>
    Private Sub txt_ElecCost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ElecCost.TextChanged
        If IsNumeric(txt_ElecCost.Text) Then
            ElecCost = CSng(txt_ElecCost.Text)
        End If
    End Sub

    ''' <summary>
    ''' On leaving the box, a cost that is not a number, or below zero, is refused; a good one is
    ''' stored and shown in the usual format, so 0.1 shows as "0.100".
    ''' </summary>
    Private Sub txt_ElecCost_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ElecCost.LostFocus
        If Not IsNumeric(txt_ElecCost.Text) Then
            MsgBox("Please provide the Electricity Cost")
        ElseIf CSng(txt_ElecCost.Text) < 0 Then
            MsgBox("Please provide the Electricity Cost")
        Else
            ElecCost = CSng(txt_ElecCost.Text)
            txt_ElecCost.Text = Format(ElecCost, "#0.000")
        End If
    End Sub

    Private Sub txt_NGCost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_NGCost.TextChanged
        If IsNumeric(txt_NGCost.Text) Then
            NGCost = CSng(txt_NGCost.Text)
        End If
    End Sub

    ''' <summary>
    ''' As for the electricity cost; 6 shows as "6.00".
    ''' </summary>
    Private Sub txt_NGCost_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_NGCost.LostFocus
        If Not IsNumeric(txt_NGCost.Text) Then
            MsgBox("Please provide the Natural Gas Cost")
        ElseIf CSng(txt_NGCost.Text) < 0 Then
            MsgBox("Please provide the Natural Gas Cost")
        Else
            NGCost = CSng(txt_NGCost.Text)
            txt_NGCost.Text = Format(NGCost, "#0.00")
        End If
    End Sub
#End Region

End Class
