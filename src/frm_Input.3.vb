' Handles the middle steps of the input screen, from the condenser frames through the tower and
' pumps to the chiller count. Each drop-down list is rebuilt on every DropDown event. Each
' SelectedIndexChanged handler copies the choice into a shared global and often reveals the next
' box, so the fields are filled in a fixed chain. Each frame's OK handler checks its boxes, opens
' the next frame and disables its own. The air-cooled OK leads straight to the pumps, while the
' water-cooled OK leads to the tower and the tower OK to the pumps. The pump OK opens as many
' chiller frames as NC counts.
Partial Public Class frm_Input
	Inherits System.Windows.Forms.Form

#Region "Air Cooled"
	''' <summary>
	''' Air-cooled plants have no condenser water pump. On success, the condenser pump boxes and
	''' their label are hidden before the pump frame opens, and cmd_Pump_OK checks those boxes only
	''' for water-cooled plants.
	''' </summary>
	Private Sub cmd_AirCooled_OK_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_AirCooled_OK.Click

		' Only the box belonging to the chosen source is required. For example, with "Outside" an
		' empty indoor temperature passes, while an empty following difference stops here.
		If cbo_OADT.Text = "" Or cbo_AC_Source.Text = "" Then
			MsgBox("Please review the input data")

		ElseIf cbo_AC_Source.Text = "Inside" And cbo_indoor.Text = "" Then
			MsgBox("Please review the input data")

		ElseIf cbo_AC_Source.Text = "Outside" And cbo_AirFollow.Text = "" Then
			MsgBox("Please review the input data")

		Else
			lbl_CWInfo.Visible = False			'Turn off CW Pump/Motor Information Labels
			cbo_CWPumpFlow.Visible = False		'Turn off following Pump/Motor Controls
			cbo_CWPumpEff.Visible = False
			cbo_CWMotorEff.Visible = False
			cbo_CWPumpMotorSize.Visible = False

			' Disabling the frame freezes the air-cooled entries, as each OK does with its own
			' frame, so the steps are confirmed in order.
			fra_Pumps.Visible = True
			fra_AirCooled.Enabled = False

		End If

	End Sub
#End Region

#Region "Condenser Water Temperature (for Water-Cooled Chillers)"
	Private Sub cbo_CWT_YN_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWT_YN.DropDown
		cbo_CWT_YN.Items.Clear()
		cbo_CWT_YN.Items.Add("Yes")
		cbo_CWT_YN.Items.Add("No")

	End Sub

	''' <summary>
	''' The answer decides which second box the frame asks for: "Yes" shows the fixed condenser
	''' water temperature and "No" shows the following difference. The other box is only hidden and
	''' keeps its text.
	''' </summary>
	Private Sub cbo_CWT_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWT_YN.SelectedIndexChanged
		If cbo_CWT_YN.Text = "Yes" Then
			CWT_YN = "Yes"
			lbl_CWT_Value1.Visible = True
			lbl_CWT_Value2.Visible = True
			cbo_CWT.Visible = True
			lbl_Follow1.Visible = False
			lbl_Follow2.Visible = False
			cbo_Follow.Visible = False


		ElseIf cbo_CWT_YN.Text = "No" Then
			CWT_YN = "No"
			lbl_CWT_Value1.Visible = False
			lbl_CWT_Value2.Visible = False
			cbo_CWT.Visible = False
			lbl_Follow1.Visible = True
			lbl_Follow2.Visible = True
			cbo_Follow.Visible = True


		Else
			' Any other text leaves CWT_YN as it was.
			MsgBox("Is the condenser water temperature allowed to vary?")

		End If

	End Sub

	Private Sub cbo_CWT_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWT.DropDown
		cbo_CWT.Items.Clear()
		cbo_CWT.Items.Add("Default")

		' The values 65 to 90 follow "Default", so the 85 used for Default is also in the list.
		For j = 65 To 90
			cbo_CWT.Items.Add(j)
		Next j

	End Sub

	Private Sub cbo_CWT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWT.SelectedIndexChanged
		If cbo_CWT.Text = "" Then
			MsgBox("Please provide a Condenser Water Temperature")

		Else
			' Default becomes 85 before it is stored, so CWT never holds the word Default.
			If cbo_CWT.Text = "Default" Then cbo_CWT.Text = 85
			CWT = cbo_CWT.Text

		End If

	End Sub

	Private Sub cbo_Follow_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Follow.DropDown
		cbo_Follow.Items.Clear()

		For j = 2 To 20
			cbo_Follow.Items.Add(j)
		Next j

	End Sub

	''' <summary>
	''' Choosing a following difference is what shows the water-cooled OK button.
	''' </summary>
	Private Sub cbo_Follow_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Follow.SelectedIndexChanged
		If cbo_Follow.Text = "" Then
			MsgBox("Please provide the CW Following Temperature Difference")
		Else
			CWT_Follow = cbo_Follow.Text
			cmd_WaterCooled_OK.Visible = True

		End If

	End Sub

	Private Sub cmd_WaterCooled_OK_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_WaterCooled_OK.Click

		' The first test catches a missing answer, or both value boxes empty. The next two require
		' the box that matches the answer, since the hidden box may still hold an earlier value.
		' For example, "No" with a leftover CWT of 85 and no following difference passes the first
		' test and fails the third.
		If cbo_CWT_YN.Text = "" Or (cbo_CWT.Text = "" And cbo_Follow.Text = "") Then
			MsgBox("Please review the input data")

		ElseIf cbo_CWT_YN.Text = "Yes" And cbo_CWT.Text = "" Then
			MsgBox("Please review the input data")

		ElseIf cbo_CWT_YN.Text = "No" And cbo_Follow.Text = "" Then
			MsgBox("Please review the input data")

		Else
			' Water-cooled plants go on to the tower frame, and the tower OK then opens the pumps.
			fra_Tower.Visible = True
			fra_WaterCooled.Enabled = False

		End If

	End Sub
#End Region

#Region "Cooling Tower"
	''' <summary>
	''' The tower types are those frm_SavingsMeasures offers for the proposed tower, the strings
	''' frm_CallTower_V21 reads. The list is rebuilt on every drop-down.
	''' </summary>
	Private Sub cbo_TowerType_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TowerType.DropDown
		cbo_TowerType.Items.Clear()
		cbo_TowerType.Items.Add("1-Cell With 1-Speed Motor")
		cbo_TowerType.Items.Add("1-Cell With 2-Speed Motor")
		cbo_TowerType.Items.Add("2-Cell With 1-Speed Motors")
		cbo_TowerType.Items.Add("2-Cell With 2-Speed Motors")
		cbo_TowerType.Items.Add("3-Cell With 1-Speed Motors")
		cbo_TowerType.Items.Add("3-Cell With 2-Speed Motors")
		cbo_TowerType.Items.Add("Tower With Variable Speed Motor(s)")

	End Sub

	Private Sub cbo_TowerType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TowerType.SelectedIndexChanged
		' TowerType is stored before the empty check, so an empty box also empties the global.
		TowerType = cbo_TowerType.Text

		' Only the variable-speed type asks for the number of cells. Fixed types hide that box and
		' take the count from the type name; for example, "3-Cell With 2-Speed Motors" sets FanNum
		' to 3.
		If TowerType <> "Tower With Variable Speed Motor(s)" Then
			cbo_FanNum.Visible = False
			lbl_FanNum1.Visible = False

		End If

		If TowerType = "" Then
			MsgBox("Please provide the Type of Cooling Tower")

		ElseIf TowerType = "1-Cell With 1-Speed Motor" Or TowerType = "1-Cell With 2-Speed Motor" Then
			FanNum = 1

		ElseIf TowerType = "2-Cell With 1-Speed Motors" Or TowerType = "2-Cell With 2-Speed Motors" Then
			FanNum = 2

		ElseIf TowerType = "3-Cell With 1-Speed Motors" Or TowerType = "3-Cell With 2-Speed Motors" Then
			FanNum = 3

		ElseIf TowerType = "Tower With Variable Speed Motor(s)" Then
			' Here FanNum is left for cbo_FanNum to set.
			lbl_FanNum1.Visible = True
			cbo_FanNum.Visible = True

		End If

	End Sub

	Private Sub cbo_TowerNum_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TowerNum.DropDown
		cbo_TowerNum.Items.Clear()

		For j = 1 To 5
			cbo_TowerNum.Items.Add(j)
		Next j

	End Sub

	Private Sub cbo_TowerNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TowerNum.SelectedIndexChanged
		' Choosing the number of towers reveals the fan hp box.
		TowerNum = cbo_TowerNum.Text
		cbo_FanHP.Visible = True
		lbl_FanHP.Visible = True

	End Sub

	Private Sub cbo_FanHP_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FanHP.DropDown
		cbo_FanHP.Items.Clear()

		' Fractional sizes such as 0.5 and 7.5 are added as Double and display with the current
		' culture's decimal separator, which is also the text FanHP receives.
		cbo_FanHP.Items.Add(0.5)
		cbo_FanHP.Items.Add(1)
		cbo_FanHP.Items.Add(1.5)
		cbo_FanHP.Items.Add(2)
		cbo_FanHP.Items.Add(3)
		cbo_FanHP.Items.Add(5)
		cbo_FanHP.Items.Add(7.5)
		cbo_FanHP.Items.Add(10)
		cbo_FanHP.Items.Add(15)
		cbo_FanHP.Items.Add(20)
		cbo_FanHP.Items.Add(25)
		cbo_FanHP.Items.Add(30)
		cbo_FanHP.Items.Add(40)
		cbo_FanHP.Items.Add(50)
		cbo_FanHP.Items.Add(60)
		cbo_FanHP.Items.Add(75)
		cbo_FanHP.Items.Add(100)
		cbo_FanHP.Items.Add(125)

	End Sub

	''' <summary>
	''' For variable-speed towers the cells box comes next and its handler shows the OK. Other types
	''' show the OK at once.
	''' </summary>
	Private Sub cbo_FanHP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FanHP.SelectedIndexChanged
		FanHP = cbo_FanHP.Text
		If TowerType = "Tower With Variable Speed Motor(s)" Then
			cbo_FanNum.Visible = True
			lbl_FanNum1.Visible = True
		Else
			cmd_Tower_OK.Visible = True

		End If

	End Sub

	Private Sub cbo_FanNum_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FanNum.DropDown
		cbo_FanNum.Items.Clear()

		cbo_FanNum.Items.Add(1)
		cbo_FanNum.Items.Add(2)
		cbo_FanNum.Items.Add(3)

	End Sub

	''' <summary>
	''' Only variable-speed towers show this box, so only they take FanNum from it, as 1 to 3 cells.
	''' </summary>
	Private Sub cbo_FanNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FanNum.SelectedIndexChanged
		FanNum = cbo_FanNum.Text
		cmd_Tower_OK.Visible = True

	End Sub

	''' <summary>
	''' Each required tower entry left empty is named in a message and the frame stays open. The
	''' entries needed depend on the sizing: the fan hp for "hp", the tonnage and fan type for
	''' "Tons", and for variable speed towers the cells per tower.
	''' </summary>
	Private Sub cmd_Tower_OK_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Tower_OK.Click
		' The checks run top to bottom and stop at the first empty entry, so a second empty entry
		' is named on the next click.
		If cbo_TowerType.Text = "" Then
			MsgBox("Please provide the Type of Cooling Tower")

		ElseIf cbo_TowerNum.Text = "" Then
			MsgBox("Please provide the Number of Towers")

		ElseIf cbo_TowerSizing.Text = "" Then
			MsgBox("Please provide how the Tower is Sized")

		ElseIf cbo_TowerSizing.Text = "hp" And cbo_FanHP.Text = "" Then
			MsgBox("Please provide the Fan hp")

		ElseIf cbo_TowerSizing.Text = "Tons" And cbo_TowerTonnage.Text = "" Then
			MsgBox("Please provide the Tower Tonnage")

		ElseIf cbo_TowerSizing.Text = "Tons" And cbo_FanType.Text = "" Then
			MsgBox("Please provide the Fan Type")

		ElseIf cbo_TowerType.Text = "Tower With Variable Speed Motor(s)" And cbo_FanNum.Text = "" Then
			MsgBox("Please provide the Number of Cells per Tower")

		Else
			' Unlike the air-cooled path, the condenser water label is shown here, since
			' water-cooled plants also fill in the condenser pump boxes.
			fra_Pumps.Visible = True
			lbl_CWInfo.Visible = True
			fra_Tower.Enabled = False

		End If

	End Sub
#End Region

#Region "Chilled Water Pump"
	Private Sub cbo_CHWVariable_YN_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWVariable_YN.DropDown
		cbo_CHWVariable_YN.Items.Clear()
		cbo_CHWVariable_YN.Items.Add("Yes")
		cbo_CHWVariable_YN.Items.Add("No")

	End Sub

	Private Sub cbo_CHWVariable_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWVariable_YN.SelectedIndexChanged
		If cbo_CHWVariable_YN.Text = "" Then
			MsgBox("Is the pump flow rate variable?")

		Else
			CHWVariable_YN = cbo_CHWVariable_YN.Text

		End If

	End Sub

	Private Sub cbo_CHWPumpFlow_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWPumpFlow.DropDown
		cbo_CHWPumpFlow.Items.Clear()
		' Offers 1.6 to 3.0 in steps of 0.1. Because / is a floating division, j = 25 adds 2.5,
		' while j = 20 adds 2 rather than 2.0.
		For j = 16 To 30
			cbo_CHWPumpFlow.Items.Add(j / 10)
		Next j

	End Sub

	Private Sub cbo_CHWPumpFlow_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWPumpFlow.SelectedIndexChanged
		If cbo_CHWPumpFlow.Text = "" Then
			MsgBox("Please provide the pump flow rate")

		Else
			CHWPumpFlow = cbo_CHWPumpFlow.Text
			' Choosing a flow reveals the pump efficiency box.
			cbo_CHWPumpEff.Visible = True

		End If

	End Sub

	Private Sub cbo_CHWPumpMotorSize_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWPumpMotorSize.DropDown
		cbo_CHWPumpMotorSize.Items.Clear()
		' "Unknown" heads the list of sizes so the motor size can be left unknown.
		cbo_CHWPumpMotorSize.Items.Add("Unknown")
		cbo_CHWPumpMotorSize.Items.Add(0.5)
		cbo_CHWPumpMotorSize.Items.Add(1)
		cbo_CHWPumpMotorSize.Items.Add(1.5)
		cbo_CHWPumpMotorSize.Items.Add(2)
		cbo_CHWPumpMotorSize.Items.Add(3)
		cbo_CHWPumpMotorSize.Items.Add(5)
		cbo_CHWPumpMotorSize.Items.Add(7.5)
		cbo_CHWPumpMotorSize.Items.Add(10)
		cbo_CHWPumpMotorSize.Items.Add(15)
		cbo_CHWPumpMotorSize.Items.Add(20)
		cbo_CHWPumpMotorSize.Items.Add(25)
		cbo_CHWPumpMotorSize.Items.Add(30)
		cbo_CHWPumpMotorSize.Items.Add(40)
		cbo_CHWPumpMotorSize.Items.Add(50)
		cbo_CHWPumpMotorSize.Items.Add(60)
		cbo_CHWPumpMotorSize.Items.Add(75)
		cbo_CHWPumpMotorSize.Items.Add(100)
		cbo_CHWPumpMotorSize.Items.Add(125)
		cbo_CHWPumpMotorSize.Items.Add(150)
		cbo_CHWPumpMotorSize.Items.Add(175)
		cbo_CHWPumpMotorSize.Items.Add(200)
		cbo_CHWPumpMotorSize.Items.Add(225)
		cbo_CHWPumpMotorSize.Items.Add(250)

	End Sub

	''' <summary>
	''' "Unknown" is stored as 0, and any other choice is stored from the box's text.
	''' </summary>
	Private Sub cbo_CHWPumpMotorSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWPumpMotorSize.SelectedIndexChanged
		If cbo_CHWPumpMotorSize.Text = "Unknown" Then
			CHWPumpMotorSize = 0

		Else
			CHWPumpMotorSize = cbo_CHWPumpMotorSize.Text

		End If

	End Sub

	Private Sub cbo_CWPumpMotorSize_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWPumpMotorSize.DropDown
		cbo_CWPumpMotorSize.Items.Clear()
		cbo_CWPumpMotorSize.Items.Add("Unknown")
		cbo_CWPumpMotorSize.Items.Add(0.5)
		cbo_CWPumpMotorSize.Items.Add(1)
		cbo_CWPumpMotorSize.Items.Add(1.5)
		cbo_CWPumpMotorSize.Items.Add(2)
		cbo_CWPumpMotorSize.Items.Add(3)
		cbo_CWPumpMotorSize.Items.Add(5)
		cbo_CWPumpMotorSize.Items.Add(7.5)
		cbo_CWPumpMotorSize.Items.Add(10)
		cbo_CWPumpMotorSize.Items.Add(15)
		cbo_CWPumpMotorSize.Items.Add(20)
		cbo_CWPumpMotorSize.Items.Add(25)
		cbo_CWPumpMotorSize.Items.Add(30)
		cbo_CWPumpMotorSize.Items.Add(40)
		cbo_CWPumpMotorSize.Items.Add(50)
		cbo_CWPumpMotorSize.Items.Add(60)
		cbo_CWPumpMotorSize.Items.Add(75)
		cbo_CWPumpMotorSize.Items.Add(100)
		cbo_CWPumpMotorSize.Items.Add(125)
		cbo_CWPumpMotorSize.Items.Add(150)
		cbo_CWPumpMotorSize.Items.Add(175)
		cbo_CWPumpMotorSize.Items.Add(200)
		cbo_CWPumpMotorSize.Items.Add(225)
		cbo_CWPumpMotorSize.Items.Add(250)

	End Sub

	''' <summary>
	''' Same rule as the chilled water motor size: "Unknown" stores 0.
	''' </summary>
	Private Sub cbo_CWPumpMotorSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWPumpMotorSize.SelectedIndexChanged
		If cbo_CWPumpMotorSize.Text = "Unknown" Then
			CWPumpMotorSize = 0

		Else
			CWPumpMotorSize = cbo_CWPumpMotorSize.Text

		End If

	End Sub

	Private Sub cbo_CHWPumpEff_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWPumpEff.DropDown
		cbo_CHWPumpEff.Items.Clear()

		' Efficiencies are offered as whole numbers from 70 to 100.
		For j = 70 To 100
			cbo_CHWPumpEff.Items.Add(j)
		Next j

	End Sub

	Private Sub cbo_CHWPumpEff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWPumpEff.SelectedIndexChanged
		If cbo_CHWPumpEff.Text = "" Then
			MsgBox("Please provide the pump efficiency")

		Else
			CHWPumpEff = cbo_CHWPumpEff.Text
			cbo_CHWMotorEff.Visible = True

		End If

	End Sub

	Private Sub cbo_CHWMotorEff_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWMotorEff.DropDown
		cbo_CHWMotorEff.Items.Clear()

		For j = 70 To 100
			cbo_CHWMotorEff.Items.Add(j)
		Next j

	End Sub

	Private Sub cbo_CHWMotorEff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CHWMotorEff.SelectedIndexChanged
		If cbo_CHWMotorEff.Text = "" Then
			MsgBox("Please provide the motor efficiency")

		Else
			CHWMotorEff = cbo_CHWMotorEff.Text

			' Water-cooled plants continue into the condenser pump chain, whose last box shows the
			' OK. Other plants are done here and get the OK at once.
			If CoolType = "Water-Cooled" Then
				cbo_CWVariable_YN.Visible = True
			Else
				cmd_Pump_OK.Visible = True

			End If

		End If

	End Sub
#End Region

#Region "Condenser Water Pump"
	Private Sub cbo_CWVariable_YN_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWVariable_YN.DropDown
		cbo_CWVariable_YN.Items.Clear()
		cbo_CWVariable_YN.Items.Add("Yes")
		cbo_CWVariable_YN.Items.Add("No")

	End Sub

	''' <summary>
	''' Each condenser pump choice reveals the next box: flow, then pump efficiency, then motor
	''' efficiency, whose handler shows the pump OK.
	''' </summary>
	Private Sub cbo_CWVariable_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWVariable_YN.SelectedIndexChanged
		If cbo_CWVariable_YN.Text = "" Then
			MsgBox("Is the pump flow rate variable?")

		Else
			CWVariable_YN = cbo_CWVariable_YN.Text
			cbo_CWPumpFlow.Visible = True

		End If

	End Sub

	Private Sub cbo_CWPumpFlow_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWPumpFlow.DropDown
		cbo_CWPumpFlow.Items.Clear()

		' Offers 2.0 to 4.0 in steps of 0.1; for example, j = 35 adds 3.5.
		For j = 20 To 40
			cbo_CWPumpFlow.Items.Add(j / 10)
		Next j

	End Sub

	''' <summary>
	''' Runs on each selection change, storing the flow and revealing the pump efficiency box.
	''' </summary>
	Private Sub cbo_CWPumpFlow_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWPumpFlow.SelectedIndexChanged
		If cbo_CWPumpFlow.Text = "" Then
			MsgBox("Please provide the pump flow rate")

		Else
			CWPumpFlow = cbo_CWPumpFlow.Text
			cbo_CWPumpEff.Visible = True

		End If

	End Sub

	Private Sub cbo_CWPumpEff_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWPumpEff.DropDown
		cbo_CWPumpEff.Items.Clear()

		For j = 70 To 100
			cbo_CWPumpEff.Items.Add(j)
		Next j

	End Sub

	Private Sub cbo_CWPumpEff_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWPumpEff.SelectedIndexChanged
		If cbo_CWPumpEff.Text = "" Then
			MsgBox("Please provide the pump efficiency")

		Else
			CWPumpEff = cbo_CWPumpEff.Text
			cbo_CWMotorEff.Visible = True

		End If

	End Sub

	Private Sub cbo_CWMotorEff_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWMotorEff.DropDown
		cbo_CWMotorEff.Items.Clear()

		For j = 70 To 100
			cbo_CWMotorEff.Items.Add(j)
		Next j

	End Sub

	Private Sub cbo_CWMotorEff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWMotorEff.SelectedIndexChanged
		If cbo_CWMotorEff.Text = "" Then
			MsgBox("Please provide the motor efficiency")

		Else
			CWMotorEff = cbo_CWMotorEff.Text
			cmd_Pump_OK.Visible = True

		End If

	End Sub

	''' <summary>
	''' Each required pump entry left empty is named in a message and the frame stays open. The
	''' condenser water pump is asked for only for water-cooled plants.
	''' </summary>
	Private Sub cmd_Pump_OK_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Pump_OK.Click
		' The chilled water pump is checked first. Each failure exits, so the frame stays open and
		' editable.
		If cbo_CHWVariable_YN.Text = "" Then
			MsgBox("Please provide whether the Chilled Water Pump Flow is Variable")
			Exit Sub
		ElseIf cbo_CHWPumpFlow.Text = "" Then
			MsgBox("Please provide the Chilled Water Pump Flow Rate")
			Exit Sub
		ElseIf cbo_CHWPumpMotorSize.Text = "" Then
			MsgBox("Please provide the Chilled Water Pump Motor Size")
			Exit Sub
		ElseIf cbo_CHWPumpEff.Text = "" Then
			MsgBox("Please provide the Chilled Water Pump Efficiency")
			Exit Sub
		ElseIf cbo_CHWMotorEff.Text = "" Then
			MsgBox("Please provide the Chilled Water Pump Motor Efficiency")
			Exit Sub
		End If

		If CoolType = "Water-Cooled" Then
			If cbo_CWVariable_YN.Text = "" Then
				MsgBox("Please provide whether the Condenser Water Pump Flow is Variable")
				Exit Sub
			ElseIf cbo_CWPumpFlow.Text = "" Then
				MsgBox("Please provide the Condenser Water Pump Flow Rate")
				Exit Sub
			ElseIf cbo_CWPumpMotorSize.Text = "" Then
				MsgBox("Please provide the Condenser Water Pump Motor Size")
				Exit Sub
			ElseIf cbo_CWPumpEff.Text = "" Then
				MsgBox("Please provide the Condenser Water Pump Efficiency")
				Exit Sub
			ElseIf cbo_CWMotorEff.Text = "" Then
				MsgBox("Please provide the Condenser Water Pump Motor Efficiency")
				Exit Sub
			End If
		End If

		' The chiller frame opens once the pump frame is frozen, with the column labels and one
		' chiller frame for each chiller counted in the basics.
		fra_CurrentChiller.Visible = True
		lbl_CompType.Visible = True
		lbl_Capacity.Visible = True
		lbl_Age.Visible = True
		lbl_FLE1.Visible = True
		lbl_FLE_YN1.Visible = True
		' Controls.Find with True also searches nested containers, so each chiller frame is found
		' wherever it sits on the form.
		For j = 0 To 4
			tempcont = "fra_Chiller" + (j + 1).ToString
			found = Me.Controls.Find(tempcont, True)
			found(0).Visible = (j < NC)
		Next j
		' The pump frame is disabled last, so a failed check above leaves it editable.
		fra_Pumps.Enabled = False

	End Sub
#End Region

#Region "Number of Chillers"
	Private Sub cbo_NC_DropDown1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_NC.DropDown
		' The counts go in as the strings "1" to "5", matching the five chiller frames.
		cbo_NC.Items.Clear()
		cbo_NC.Items.Add("1")
		cbo_NC.Items.Add("2")
		cbo_NC.Items.Add("3")
		cbo_NC.Items.Add("4")
		cbo_NC.Items.Add("5")

	End Sub

	Private Sub cbo_NC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_NC.SelectedIndexChanged

		If cbo_NC.Text = "" Then
			MsgBox("Please provide the number of chillers")

		Else
			NC = cbo_NC.Text

			' With NC of 3, frames 1 to 3 are shown and 4 and 5 hidden. Choosing a smaller count
			' later hides the extra frames again.
			For j = 0 To 4
				If j < NC Then
					tempcont = "fra_Chiller" + (j + 1).ToString
					found = Me.Controls.Find(tempcont, True)
					found(0).Visible = True
				Else
					tempcont = "fra_Chiller" + (j + 1).ToString
					found = Me.Controls.Find(tempcont, True)
					found(0).Visible = False

				End If

			Next j


		End If

	End Sub

	''' <summary>
	''' Each of the five chiller rows has its own Yes/No drop-down, rebuilt every time it opens.
	''' </summary>
	Private Sub cbo_FLE_YN1_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FLE_YN1.DropDown
		cbo_FLE_YN1.Items.Clear()
		cbo_FLE_YN1.Items.Add("Yes")
		cbo_FLE_YN1.Items.Add("No")

	End Sub

	Private Sub cbo_FLE_YN2_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FLE_YN2.DropDown
		cbo_FLE_YN2.Items.Clear()
		cbo_FLE_YN2.Items.Add("Yes")
		cbo_FLE_YN2.Items.Add("No")

	End Sub

	Private Sub cbo_FLE_YN3_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FLE_YN3.DropDown
		cbo_FLE_YN3.Items.Clear()
		cbo_FLE_YN3.Items.Add("Yes")
		cbo_FLE_YN3.Items.Add("No")

	End Sub

	Private Sub cbo_FLE_YN4_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FLE_YN4.DropDown
		cbo_FLE_YN4.Items.Clear()
		cbo_FLE_YN4.Items.Add("Yes")
		cbo_FLE_YN4.Items.Add("No")

	End Sub

	Private Sub cbo_FLE_YN5_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FLE_YN5.DropDown
		cbo_FLE_YN5.Items.Clear()
		cbo_FLE_YN5.Items.Add("Yes")
		cbo_FLE_YN5.Items.Add("No")

	End Sub
#End Region

End Class
