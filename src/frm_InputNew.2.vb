' Rebuilds a chiller input screen from stored answers and lets the user revise the basic and
' air-cooled settings. On load, each combo box gets only its stored value as its single item, so
' earlier entries reappear. Opening a drop-down replaces that item with the full list of choices,
' and picking one writes the text back to the stored variable. CoolType, CWT_YN, AC_Source and
' FLE_YN decide which frames, labels and fields are shown or filled. The per-chiller controls are
' looked up by name plus chiller number for chillers 1 to NC, and the navigation buttons open
' another form and close this one.
Option Explicit On

Imports System.Math
Partial Public Class frm_InputNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the screen from the stored values, with the sections hidden so they can be revealed in
    ''' order; cmd_Basics_OK_Click1 later shows the air-cooled or water-cooled frame.
    ''' </summary>
    Private Sub frm_InputNew_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The file name is added to the title only when SavedData_YN is exactly "Yes".
        If SavedData_YN = "Yes" Then
            Me.Text = Me.Text + " : " + SavedDataFileName
        End If
        Me.fra_AirCooled.Visible = False
        Me.fra_WaterCooled.Visible = False
        Me.fra_Pumps.Visible = False
        Me.fra_Tower.Visible = False
        Me.fra_CurrentChiller.Visible = False
        Me.lbl_CompType.Visible = False
        Me.lbl_Capacity.Visible = False
        Me.lbl_Age.Visible = False
        Me.lbl_FLE1.Visible = False
        Me.lbl_FLE_YN1.Visible = False


        ' Each combo is cleared and given the stored value as its only item, so a stored NC of 3
        ' shows as a list holding just 3 until its DropDown handler refills it.
        Me.cbo_NC.Items.Clear()
        Me.cbo_NC.Items.Add(NC)
        Me.cbo_NC.Text = NC

        Me.cbo_CHWT.Items.Clear()
        Me.cbo_CHWT.Items.Add(CHWT)
        Me.cbo_CHWT.Text = CHWT

        Me.txt_Location.Items.Clear()
        Me.txt_Location.Items.Add(ChillerLocation)
        Me.txt_Location.Text = ChillerLocation
        Me.txt_Location.Enabled = False

        Me.txt_CoolType.Items.Clear()
        Me.txt_CoolType.Items.Add(CoolType)
        Me.txt_CoolType.Text = CoolType
        Me.txt_CoolType.Enabled = False
        ' Only the exact strings "Water-Cooled" and "Air-Cooled" pick a branch; any other CoolType
        ' leaves every cooling-specific control as the designer set it.
        If CoolType = "Water-Cooled" Then
            Me.cbo_CWT_YN.Items.Clear()
            Me.cbo_CWT_YN.Items.Add(CWT_YN)
            Me.cbo_CWT_YN.Text = CWT_YN

            ' CWT_YN decides which input group is visible: the cbo_CWT group for "Yes" and the
            ' cbo_Follow group for "No". Only the visible group is filled, and any other value
            ' changes nothing.
            If CWT_YN = "Yes" Then
                Me.lbl_CWT_Value1.Visible = True
                Me.lbl_CWT_Value2.Visible = True
                Me.cbo_CWT.Visible = True
                Me.lbl_Follow1.Visible = False
                Me.lbl_Follow2.Visible = False
                Me.cbo_Follow.Visible = False
                Me.cbo_CWT.Items.Clear()
                Me.cbo_CWT.Items.Add(CWT)
                Me.cbo_CWT.Text = CWT
            ElseIf CWT_YN = "No" Then
                Me.lbl_CWT_Value1.Visible = False
                Me.lbl_CWT_Value2.Visible = False
                Me.cbo_CWT.Visible = False
                Me.lbl_Follow1.Visible = True
                Me.lbl_Follow2.Visible = True
                Me.cbo_Follow.Visible = True
                Me.cbo_Follow.Items.Clear()
                Me.cbo_Follow.Items.Add(CWT_Follow)
                Me.cbo_Follow.Text = CWT_Follow
            End If
        ElseIf CoolType = "Air-Cooled" Then
            Me.cbo_OADT.Items.Clear()
            Me.cbo_OADT.Items.Add(OADT)
            Me.cbo_OADT.Text = OADT

            Me.cbo_AC_Source.Items.Clear()
            Me.cbo_AC_Source.Items.Add(AC_Source)
            Me.cbo_AC_Source.Text = AC_Source
            ' AC_Source shows either the cbo_indoor group ("Inside") or the cbo_AirFollow group
            ' ("Outside"), with the same rules cbo_AC_Source_SelectedIndexChanged applies when the
            ' user changes it.
            If AC_Source = "Inside" Then
                Me.lbl_indoor1.Visible = True
                Me.lbl_indoor2.Visible = True
                Me.cbo_indoor.Visible = True
                Me.lbl_AirFollow1.Visible = False
                Me.lbl_AirFollow2.Visible = False
                Me.cbo_AirFollow.Visible = False
                Me.cbo_indoor.Items.Clear()
                Me.cbo_indoor.Items.Add(Indoor)
                Me.cbo_indoor.Text = Indoor
            ElseIf AC_Source = "Outside" Then
                Me.lbl_indoor1.Visible = False
                Me.lbl_indoor2.Visible = False
                Me.cbo_indoor.Visible = False
                Me.lbl_AirFollow1.Visible = True
                Me.lbl_AirFollow2.Visible = True
                Me.cbo_AirFollow.Visible = True
                Me.cbo_AirFollow.Items.Clear()
                Me.cbo_AirFollow.Items.Add(CAT_Follow)
                Me.cbo_AirFollow.Text = CAT_Follow
            End If
        End If


        Me.cbo_CHWVariable_YN.Items.Clear()
        Me.cbo_CHWVariable_YN.Items.Add(CHWVariable_YN)
        Me.cbo_CHWVariable_YN.Text = CHWVariable_YN

        Me.cbo_CHWPumpFlow.Items.Clear()
        Me.cbo_CHWPumpFlow.Items.Add(CHWPumpFlow)
        Me.cbo_CHWPumpFlow.Text = CHWPumpFlow

        Me.cbo_CHWPumpMotorSize.Items.Clear()
        Me.cbo_CHWPumpMotorSize.Items.Add(CHWPumpMotorSize)
        Me.cbo_CHWPumpMotorSize.Text = CHWPumpMotorSize

        Me.cbo_CHWPumpEff.Items.Clear()
        Me.cbo_CHWPumpEff.Items.Add(CHWPumpEff)
        Me.cbo_CHWPumpEff.Text = CHWPumpEff

        Me.cbo_CHWMotorEff.Items.Clear()
        Me.cbo_CHWMotorEff.Items.Add(CHWMotorEff)
        Me.cbo_CHWMotorEff.Text = CHWMotorEff

        ' The condenser pump, tower and fan fields are filled only for water-cooled systems; for
        ' air-cooled ones they stay as designed.
        If CoolType = "Water-Cooled" Then
            Me.cbo_CWVariable_YN.Items.Clear()
            Me.cbo_CWVariable_YN.Items.Add(CWVariable_YN)
            Me.cbo_CWVariable_YN.Text = CWVariable_YN


            Me.cbo_CWPumpFlow.Items.Clear()
            Me.cbo_CWPumpFlow.Items.Add(CWPumpFlow)
            Me.cbo_CWPumpFlow.Text = CWPumpFlow

            Me.cbo_CWPumpMotorSize.Items.Clear()
            Me.cbo_CWPumpMotorSize.Items.Add(CWPumpMotorSize)
            Me.cbo_CWPumpMotorSize.Text = CWPumpMotorSize

            Me.cbo_CWPumpEff.Items.Clear()
            Me.cbo_CWPumpEff.Items.Add(CWPumpEff)
            Me.cbo_CWPumpEff.Text = CWPumpEff

            Me.cbo_CWMotorEff.Items.Clear()
            Me.cbo_CWMotorEff.Items.Add(CWMotorEff)
            Me.cbo_CWMotorEff.Text = CWMotorEff

            Me.cbo_TowerType.Items.Clear()
            Me.cbo_TowerType.Items.Add(TowerType)
            Me.cbo_TowerType.Text = TowerType

            Me.cbo_TowerNum.Items.Clear()
            Me.cbo_TowerNum.Items.Add(TowerNum)
            Me.cbo_TowerNum.Text = TowerNum

            Me.cbo_TowerSizing.Items.Clear()
            Me.cbo_TowerSizing.Items.Add(TowerSizing)
            Me.cbo_TowerSizing.Text = TowerSizing

            Me.cbo_TowerTonnage.Items.Clear()
            Me.cbo_TowerTonnage.Items.Add(TowerTonnage)
            Me.cbo_TowerTonnage.Text = TowerTonnage

            Me.cbo_FanType.Items.Clear()
            ' An empty FanType is displayed as "Unknown"; FanType itself is not changed here.
            If FanType = "" Then
                Me.cbo_FanType.Items.Add("Unknown")
                Me.cbo_FanType.Text = "Unknown"
            Else
                Me.cbo_FanType.Items.Add(FanType)
                Me.cbo_FanType.Text = FanType
            End If

            Me.cbo_FanHP.Items.Clear()
            Me.cbo_FanHP.Items.Add(FanHP)
            Me.cbo_FanHP.Text = FanHP

            Me.cbo_FanNum.Items.Clear()
            Me.cbo_FanNum.Items.Add(FanNum)
            Me.cbo_FanNum.Text = FanNum
        End If

        ' Chiller numbers run from 1 to NC, while the per-chiller arrays are zero-based, so
        ' chiller n reads index n-1. Controls.Find with True searches nested containers. found(0)
        ' requires a control with the built name for every chiller up to NC; for example, NC = 2
        ' needs fra_Chiller1 and fra_Chiller2.
        For Chiller = 1 To NC
            tempcont = "fra_Chiller" & Chiller
            found = Me.Controls.Find(tempcont, True)
            found(0).Visible = False

            tempcont = "cbo_Compressor" & Chiller
            found = Me.Controls.Find(tempcont, True)
            Dim Compcont = DirectCast(found(0), ComboBox)
            Compcont.Items.Clear()
            Compcont.Items.Add(Compressor(Chiller - 1))
            Compcont.Text = Compressor(Chiller - 1)

            ' Any compressor value outside the three listed, including an empty string, checks
            ' that chiller's "Y" radio button, for example rdb_Chiller1Y for index 0.
            If Compressor(Chiller - 1) <> "Centrifugal" And Compressor(Chiller - 1) <> "Reciprocating" And Compressor(Chiller - 1) <> "Helical Rotary" Then
                tempcont = "rdb_Chiller" & Chiller & "Y"
                found = Me.Controls.Find(tempcont, True)
                Dim ScrewYes = DirectCast(found(0), RadioButton)
                ScrewYes.Checked = True
            End If

            tempcont = "cbo_FLE_YN" & Chiller
            found = Me.Controls.Find(tempcont, True)
            Compcont = DirectCast(found(0), ComboBox)
            Compcont.Items.Clear()
            Compcont.Items.Add(FLE_YN(Chiller - 1))
            Compcont.Text = FLE_YN(Chiller - 1)

            tempcont = "cbo_Capacity" & Chiller
            found = Me.Controls.Find(tempcont, True)
            Compcont = DirectCast(found(0), ComboBox)
            Compcont.Items.Clear()
            Compcont.Items.Add(Capacity(Chiller - 1))
            Compcont.Text = Capacity(Chiller - 1)

            tempcont = "cbo_Age" & Chiller
            found = Me.Controls.Find(tempcont, True)
            Compcont = DirectCast(found(0), ComboBox)
            Compcont.Items.Clear()
            Compcont.Items.Add(Age(Chiller - 1))
            Compcont.Text = Age(Chiller - 1)

            ' With FLE_YN "Yes" the stored FLE value is shown; with "No" the chiller's column 7
            ' entry in EfficiencyData is shown instead. Any other value leaves cbo_FLE as it was.
            If FLE_YN(Chiller - 1) = "Yes" Then
                tempcont = "cbo_FLE" & Chiller
                found = Me.Controls.Find(tempcont, True)
                Compcont = DirectCast(found(0), ComboBox)
                Compcont.Items.Clear()
                Compcont.Items.Add(FLE(Chiller - 1))
                Compcont.Text = FLE(Chiller - 1)
            ElseIf FLE_YN(Chiller - 1) = "No" Then
                tempcont = "cbo_FLE" & Chiller
                found = Me.Controls.Find(tempcont, True)
                Compcont = DirectCast(found(0), ComboBox)
                Compcont.Items.Clear()
                Compcont.Items.Add(EfficiencyData(Chiller - 1, 7))
                Compcont.Text = EfficiencyData(Chiller - 1, 7)
            End If
        Next Chiller

        ' "#0.000" keeps a leading zero and three decimals, so 0.1 shows as 0.100; NGCost 1.5
        ' shows as 1.50.
        Me.txt_ElecCost.Text = Format(ElecCost, "#0.000")
        Me.txt_NGCost.Text = Format(NGCost, "#0.00")
    End Sub

    ''' <summary>
    ''' Disposing the default form instances means the next reference to this form or
    ''' frm_SavingsMeasures creates a fresh one, whose Load runs again.
    ''' </summary>
    Private Sub cmd_ReturnWO_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_ReturnWO.Click
        frm_Output.Show()
        Me.Close()
        Me.Dispose()
        frm_SavingsMeasures.Dispose()
    End Sub

    ''' <summary>
    ''' frm_OutputNew and frm_SavingsSummary are disposed before being shown, so Show makes new
    ''' default instances whose Load handlers run again rather than reusing old ones.
    ''' </summary>
    Private Sub cmd_Output_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_Output.Click
        frm_OutputNew.Dispose()
        frm_SavingsSummary.Dispose()
        frm_OutputNew.Show()
        Me.Hide()
        Me.Close()
        frm_Output.Show()
        frm_SavingsSummary.Show()
    End Sub

    ''' <summary>
    ''' Opens the schedule screen before this form closes, so the application still has a visible
    ''' form.
    ''' </summary>
    Private Sub cmd_OpSchedule_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_OpSchedule.Click
        frm_OpScheduleNew.Show()
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub cmd_Restart_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_Restart.Click
        ' Passes only this form's Name; whatever Restartscreen does is keyed on that string.
        Restartscreen(Me.Name)
    End Sub

    Private Sub cmd_Exit_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_Exit.Click
        ' MsgBox returns a MsgBoxResult, which is compared with vbYes; any other answer just
        ' returns to the form.
        ExitYN = MsgBox("Are you sure you want to exit the program? (You may want to save your data; if so, proceed to the Output screen to do so.)", MsgBoxStyle.YesNo)
        ' End stops the process at once, without running form closing handlers, so unsaved data
        ' is lost.
        If ExitYN = vbYes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every drop-down, replacing the single stored value with "Default"
    ''' followed by 20 through 60, which makes 42 items.
    ''' </summary>
    Private Sub cbo_CHWT_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_CHWT.DropDown
        Me.cbo_CHWT.Items.Clear()
        Me.cbo_CHWT.Items.Add("Default")
        For j = 20 To 60
            Me.cbo_CHWT.Items.Add(j)
        Next
    End Sub

    ''' <summary>
    ''' Empty text prompts the user and leaves CHWT unchanged. "Default" is replaced with 44 before
    ''' storing, so choosing it sets CHWT to 44.
    ''' </summary>
    Private Sub cbo_CHWT_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbo_CHWT.SelectedIndexChanged
        If Me.cbo_CHWT.Text = "" Then
            MsgBox("Please provide the Chilled Water Temperature")
            Exit Sub
        Else
            If Me.cbo_CHWT.Text = "Default" Then
                Me.cbo_CHWT.Text = 44
            End If
            CHWT = Me.cbo_CHWT.Text
        End If
    End Sub

    Private Sub cmd_Basics_OK_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_Basics_OK.Click
        ' Needs a chilled water temperature before going on. It then reveals the frame for the
        ' stored CoolType and disables the basics frame and cbo_CHWT, so those inputs cannot be
        ' changed afterwards on this screen.
        If Me.cbo_CHWT.Text = "" Then
            MsgBox("Please Review the Input Data")
        Else
            If CoolType = "Air-Cooled" Then
                Me.fra_AirCooled.Visible = True
                Me.fra_WaterCooled.Visible = False
            ElseIf CoolType = "Water-Cooled" Then
                Me.fra_AirCooled.Visible = False
                Me.fra_WaterCooled.Visible = True
            End If
            Me.fra_Basics.Enabled = False
            Me.cbo_CHWT.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Offers 80 through 110, which is 31 items; there is no "Default" entry here.
    ''' </summary>
    Private Sub cbo_OADT_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_OADT.DropDown
        Me.cbo_OADT.Items.Clear()
        For j = 80 To 110
            Me.cbo_OADT.Items.Add(j)
        Next
    End Sub

    ''' <summary>
    ''' Stores the chosen text in OADT; empty text only prompts.
    ''' </summary>
    Private Sub cbo_OADT_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbo_OADT.SelectedIndexChanged
        If Me.cbo_OADT.Text = "" Then
            MsgBox("Please provide the Outdoor Air Design Temperature")
        Else
            OADT = Me.cbo_OADT.Text
        End If
    End Sub

    ''' <summary>
    ''' Limits the list to the two values the visibility logic in Load and
    ''' cbo_AC_Source_SelectedIndexChanged recognises.
    ''' </summary>
    Private Sub cbo_AC_Source_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_AC_Source.DropDown
        Me.cbo_AC_Source.Items.Clear()
        Me.cbo_AC_Source.Items.Add("Inside")
        Me.cbo_AC_Source.Items.Add("Outside")
    End Sub

    ''' <summary>
    ''' Must match "Inside" or "Outside" exactly to switch groups. Other text is still stored in
    ''' AC_Source but leaves visibility unchanged and prompts again.
    ''' </summary>
    Private Sub cbo_AC_Source_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbo_AC_Source.SelectedIndexChanged
        If Me.cbo_AC_Source.Text = "" Then
            MsgBox("Please provide the cooling air source")
            Exit Sub
        Else
            AC_Source = Me.cbo_AC_Source.Text
            If AC_Source = "Outside" Then
                Me.lbl_indoor1.Visible = False
                Me.lbl_indoor2.Visible = False
                Me.cbo_indoor.Visible = False
                Me.lbl_AirFollow1.Visible = True
                Me.lbl_AirFollow2.Visible = True
                Me.cbo_AirFollow.Visible = True
            ElseIf AC_Source = "Inside" Then
                Me.lbl_indoor1.Visible = True
                Me.lbl_indoor2.Visible = True
                Me.cbo_indoor.Visible = True
                Me.lbl_AirFollow1.Visible = False
                Me.lbl_AirFollow2.Visible = False
                Me.cbo_AirFollow.Visible = False
            Else
                MsgBox("Please provide the cooling air source")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Offers 60 through 90, which is 31 items.
    ''' </summary>
    Private Sub cbo_indoor_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_indoor.DropDown
        Me.cbo_indoor.Items.Clear()
        For j = 60 To 90
            Me.cbo_indoor.Items.Add(j)
        Next
    End Sub

    ''' <summary>
    ''' Stores the chosen text in Indoor; empty text only prompts.
    ''' </summary>
    Private Sub cbo_indoor_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbo_indoor.SelectedIndexChanged
        If Me.cbo_indoor.Text = "" Then
            MsgBox("Please provide the average inside air temperature")
            Exit Sub
        Else
            Indoor = Me.cbo_indoor.Text
        End If
    End Sub

    ''' <summary>
    ''' Offers 2 through 30, which is 29 items.
    ''' </summary>
    Private Sub cbo_AirFollow_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_AirFollow.DropDown
        Me.cbo_AirFollow.Items.Clear()
        For j = 2 To 30
            Me.cbo_AirFollow.Items.Add(j)
        Next
    End Sub

    ''' <summary>
    ''' Besides storing CAT_Follow, a choice here makes cmd_AirCooled_OK visible. Load never sets
    ''' that button, so it appears only after a following difference is picked in this session.
    ''' </summary>
    Private Sub cbo_AirFollow_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbo_AirFollow.SelectedIndexChanged
        If Me.cbo_AirFollow.Text = "" Then
            MsgBox("Please provide the CA Following Temperature Difference")
            Exit Sub
        Else
            CAT_Follow = Me.cbo_AirFollow.Text
            Me.cmd_AirCooled_OK.Visible = True
        End If
    End Sub

End Class
