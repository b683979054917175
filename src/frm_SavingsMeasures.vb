''' <summary>
''' This screen writes each chosen measure into shared program variables (CWT_YN, CHWT, CWT,
''' CWT_Follow, TowerType, FreeCool_YN, HEX_YN, HEXTemp and others); the input screen reads those to
''' run the case.
''' </summary>
Public Class frm_SavingsMeasures
    ' This screen allows for side-by-side comparison of savings measures and actually has the user run the case.

    Dim CentrifugalNum As Integer 'Counts the number of centrifugal compressors in the system.
    Dim Chiller As Integer ' Used to index through each chiller in the system and count the number of centrifugals
    ''' <summary>
    ''' Shared loop counter for the Load loops and the proposed CWT loop in the sliding handler.
    ''' </summary>
    Dim j As Integer ' Used to index
    Dim ExitYN As Integer ' Response from the message box if the user wishes to exit the program.

    ''' <summary>
    ''' Setting .Text on a DropDownList combo selects the matching item and raises
    ''' SelectedIndexChanged, so each default set below also runs its handler; those handlers hide
    ''' detail controls and write shared variables, which makes the order of the steps here matter.
    ''' </summary>
    Private Sub frm_SavingsMeasures_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the initial values for the chilled water temperature increase option
        cbo_IncreaseCHWT_YN.Items.Clear()
        cbo_IncreaseCHWT_YN.Items.Add("Yes")
        cbo_IncreaseCHWT_YN.Items.Add("No")
        ' Selecting "No" runs the handler that hides the proposed CHWT controls; the designer
        ' leaves them visible, and cmd_InputNew copies CHWT only while cbo_ProposedCHWT is
        ' visible.
        cbo_IncreaseCHWT_YN.Text = "No"
        cbo_ProposedCHWT.Items.Clear()

        ' Populate the chilled water temperature options between 20 F and 60 F
        For j = 20 To 60
            cbo_ProposedCHWT.Items.Add(j)
        Next

        ' If the condenser water temperature is fixed, populate the condenser water temperature decrease option between 65 F and 90 F
        If CWT_YN = "Yes" Then
            ' CWT_YN "Yes" means a fixed condenser water temperature; "No" means it slides with
            ' the ambient wet-bulb.
            cbo_DecreaseCWT_YN.Items.Clear()
            cbo_DecreaseCWT_YN.Items.Add("Yes")
            cbo_DecreaseCWT_YN.Items.Add("No")
            cbo_DecreaseCWT_YN.Text = "No"
            cbo_ProposedCWT.Items.Clear()
            For j = 65 To 90 ' Could be changed; just so wet bulb + 25 = warmest temp for wettest city (Miami)
                cbo_ProposedCWT.Items.Add(j)
            Next
            ' Otherwise, show the note that this option cannot be used with a sliding condenser water temperature.
        Else
            Label9.Visible = True
        End If

        ' If the user already entered data with a sliding condenser temperature, then show the options for a sliding
        ' condenser temperature system that follows the ambient wet bulb temperature plus a certain
        ' number of degrees between 2 and 20 F.
        Dim i As Integer
        If CWT_YN = "No" Then
            cbo_SlidingCWT_YN.Items.Clear()
            cbo_SlidingCWT_YN.Items.Add("Yes")
            cbo_SlidingCWT_YN.Items.Add("No")
            ' Selecting "Yes" runs the sliding handler before the 2 to 20 list below exists; that
            ' handler hides the decrease selector and rebuilds its Yes/No list with nothing
            ' selected.
            cbo_SlidingCWT_YN.Text = "Yes"
            txt_CurrentFollow.Text = CWT_Follow
            lbl_CWTFollow.Visible = True
            lbl_CWTFollow_2.Visible = True
            Label11.Visible = True
            Label12.Visible = True
            Label13.Visible = True
            cbo_CWTFollow.Visible = True
            For i = 2 To 20
                cbo_CWTFollow.Items.Add(i)
                ' Set on every pass so the stored offset is selected once its number has been
                ' added; an offset outside 2 to 20 leaves nothing selected.
                cbo_CWTFollow.Text = CWT_Follow
            Next
        Else
            cbo_SlidingCWT_YN.Items.Clear()
            cbo_SlidingCWT_YN.Items.Add("Yes")
            cbo_SlidingCWT_YN.Items.Add("No")
            cbo_SlidingCWT_YN.Text = "No"
        End If

        ' Populate the variable speed chilled water pump option
        cbo_VSDCHWPump_YN.Items.Clear()
        cbo_VSDCHWPump_YN.Items.Add("Yes")
        cbo_VSDCHWPump_YN.Items.Add("No")
        ' Only an exact "Yes" or "No" selects an item; any other stored value leaves no selection
        ' and empty text, which cmd_InputNew copies back.
        cbo_VSDCHWPump_YN.Text = CHWVariable_YN

        ' Populate the variable speed condenser water pump option
        cbo_VSDCWPump_YN.Items.Clear()
        cbo_VSDCWPump_YN.Items.Add("Yes")
        cbo_VSDCWPump_YN.Items.Add("No")
        cbo_VSDCWPump_YN.Text = CWVariable_YN

        ' Condenser water pumps aren't required for air-cooled systems, so if the user is analyzing an air-cooled system, then the
        ' condenser water pump variable speed control option is irrelevent.
        If CoolType = "Air-Cooled" Then
            lbl_VSDCWPump_YN.Visible = False
            cbo_VSDCWPump_YN.Visible = False
        End If

        ' Populate the chiller replacement option
        cbo_ReplaceChillers_YN.Items.Clear()
        cbo_ReplaceChillers_YN.Items.Add("Yes")
        cbo_ReplaceChillers_YN.Items.Add("No")
        cbo_ReplaceChillers_YN.Text = "No"

        ' Populate the cooling tower ventilation fan variable speed control option
        cbo_UpgradeTower_YN.Items.Clear()
        cbo_UpgradeTower_YN.Items.Add("Yes")
        cbo_UpgradeTower_YN.Items.Add("No")
        cbo_UpgradeTower_YN.Text = "No"
        cbo_ProposedTower.Items.Add("1-Cell With 1-Speed Motor")
        cbo_ProposedTower.Items.Add("1-Cell With 2-Speed Motor")
        cbo_ProposedTower.Items.Add("2-Cell With 1-Speed Motors")
        cbo_ProposedTower.Items.Add("2-Cell With 2-Speed Motors")
        cbo_ProposedTower.Items.Add("3-Cell With 1-Speed Motors")
        cbo_ProposedTower.Items.Add("3-Cell With 2-Speed Motors")
        cbo_ProposedTower.Items.Add("Tower With Variable Speed Motor(s)")

        ' Populate the variable speed control on each centrifugal chiller compressor option.
        cbo_InstallVSD.Items.Clear()
        cbo_InstallVSD.Items.Add("Yes")
        cbo_InstallVSD.Items.Add("No")
        cbo_InstallVSD.Text = "No"

        ' Count the number of centrifugal chillers in the system.
        CentrifugalNum = 0
        ' Compressor holds one entry per chiller, indices 0 to NC - 1; with NC = 0 the loop is
        ' skipped and the count stays zero.
        For Chiller = 0 To NC - 1
            If Compressor(Chiller) = "Centrifugal" Then
                fra_ChillerVSD.Visible = True
                CentrifugalNum = CentrifugalNum + 1
            End If
        Next
        txt_CentrifugalNum.Text = CentrifugalNum
        ' With zero centrifugal chillers only the note is left in the VSD frame.
        If CentrifugalNum = "0" Then
            Label5.Visible = True
            lbl_CentrifugalNum.Visible = False
            txt_CentrifugalNum.Visible = False
            lbl_InstallVSD.Visible = False
            cbo_InstallVSD.Visible = False
        End If

        ' Any CoolType other than exactly "Water-Cooled" takes the air-cooled branch here, while
        ' the pump check above matches only "Air-Cooled".
        If CoolType = "Water-Cooled" Then
            fra_FreeCool.Visible = True
            ' Option to implement free cooling is not available if it is already implemented.
            If FreeCool_YN = "Yes" Then
                Label7.Visible = True
                cbo_FreeCool_YN.Visible = False
            End If
        Else
            Label1.Visible = True
            Label2.Visible = True
            Label4.Visible = True
            Label6.Visible = True
            lbl_DecreaseCWT_YN.Visible = False
            cbo_DecreaseCWT_YN.Visible = False
            lbl_UpgradeTower_YN.Visible = False
            cbo_UpgradeTower_YN.Visible = False
            lbl_SlidingCWT_YN.Visible = False
            cbo_SlidingCWT_YN.Visible = False
            lbl_FC_YN.Visible = False
            cbo_FreeCool_YN.Visible = False
        End If

        ' Set the initial values for the free cooling option
        cbo_FreeCool_YN.Items.Clear()
        cbo_FreeCool_YN.Items.Add("Yes")
        cbo_FreeCool_YN.Items.Add("No")
        ' Runs the free cooling handler: FreeCool_YN becomes "No" and the heat exchanger controls
        ' are hidden.
        cbo_FreeCool_YN.Text = "No"

        ' Populate the options for a free cooling approach temperature.  Having a heat exchanger lowers the achievable
        ' condenser or tower water leaving temperature (about 5 deg. appraoch) and deducts an isolaiton heat exchanger's
        ' purchase or lease cost off the annual savings.
        cbo_HEX_YN.Items.Clear()
        cbo_HEX_YN.Items.Add("Yes")
        cbo_HEX_YN.Items.Add("No")
        ' Runs the heat exchanger handler: HEX_YN becomes "No" and HEXTemp becomes 0.
        cbo_HEX_YN.Text = "No"

        ' Approach temperatures from 5 F to 20 F are offered; the default is 10 F.
        cbo_HEXTemp.Items.Clear()
        For j = 5 To 20
            cbo_HEXTemp.Items.Add(j)
        Next
        ' Runs after the heat exchanger default above, so HEXTemp ends Load at 10, not 0, even
        ' though no heat exchanger is chosen.
        cbo_HEXTemp.Text = 10

        ' Populate the refrigerant replacement options
        cbo_Refrig_YN.Items.Clear()
        cbo_Refrig_YN.Items.Add("Yes")
        cbo_Refrig_YN.Items.Add("No")
        ' Runs the refrigerant handler, setting Refrig_YN to "No" and hiding the current and
        ' proposed refrigerant lists.
        cbo_Refrig_YN.Text = "No"
        cbo_CurrentRefrig.Items.Add("R-11")
        cbo_CurrentRefrig.Items.Add("R-12")
        cbo_CurrentRefrig.Items.Add("R-123")
        cbo_CurrentRefrig.Items.Add("R-134a")
        cbo_CurrentRefrig.Items.Add("R-22")
        cbo_CurrentRefrig.Items.Add("R-717")
        cbo_ProposedRefrig.Items.Add("R-11")
        cbo_ProposedRefrig.Items.Add("R-12")
        cbo_ProposedRefrig.Items.Add("R-123")
        cbo_ProposedRefrig.Items.Add("R-134a")
        cbo_ProposedRefrig.Items.Add("R-22")
        cbo_ProposedRefrig.Items.Add("R-717")
        ' Set last, after all the defaults above have been written to shared variables.
        frm_SavingsMeasuresVisited_YN = "Yes"


    End Sub

    Private Sub cmd_Sequence_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This subroutine becomes useful if more options are added on this screen.  It allows the program to
        ' pass from one option frame to the next in a certain order.
    End Sub

    Private Sub cmd_InputNew_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_InputNew.Click
        ' Send the user back to the new input screen to make changes to the entered data.  This is also useful if the user
        ' wishes to run the case again after making some changes.

        ' Change the sliding condenser water temperature option back to the user's original input.
        If cbo_SlidingCWT_YN.Text = "Yes" Then
            CWT_YN = "No"
        Else
            CWT_YN = "Yes"
        End If

        ' If the user has selected a chilled water temperature increase option, then
        ' change the original user input to the proposed temperature before transferring the user back to the new input screen.
        If cbo_ProposedCHWT.Visible AndAlso cbo_ProposedCHWT.Text <> "" Then
            CHWT = cbo_ProposedCHWT.Text
        End If

        ' If the user has selected a condenser water temperature decrease option, then
        ' change the original user input to the proposed temperature before transferring the user back to the new input screen.

        If cbo_ProposedCWT.Visible AndAlso cbo_ProposedCWT.Text <> "" Then
            CWT = cbo_ProposedCWT.Text
        End If

        ' Return the VSD chilled water and condenser water pump options back to the user's original options.
        CHWVariable_YN = cbo_VSDCHWPump_YN.Text
        CWVariable_YN = cbo_VSDCWPump_YN.Text

        ' Change the sliding condenser water temperature option back to the user's original options, including the integer
        ' value of the increase that the CWT can follow the ambient wet bulb temperature.
        If cbo_CWTFollow.Visible AndAlso cbo_CWTFollow.Text <> "" Then
            CWT_Follow = cbo_CWTFollow.Text
        End If

        ' If the user has selected the option to upgrade the tower fan control to either vairable speed drives or
        ' muliti-speed motors, the change the orginal user input to the proposed statu before transferring the user to the new
        ' input screen.
        If cbo_ProposedTower.Visible Then
            TowerType = cbo_ProposedTower.Text
        End If
        ' Disposing the default instance makes the next reference create a fresh input form, whose
        ' Load reads the shared variables just written above.
        frm_InputNew.Dispose()
        frm_InputNew.Show()
        Me.Hide()
    End Sub

    Private Sub cmd_Exit_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        ExitYN = MsgBox("Are you sure you want to exit the program? (You may want to save your data; if so, proceed to the Output screen to do so.)",
                       MsgBoxStyle.YesNo, Nothing)
        ' End stops the program at once without running the forms' closing events, so unsaved data
        ' is lost; the prompt points the user to the Output screen first.
        If ExitYN = vbYes Then
            End
        End If
    End Sub

    Private Sub cbo_InstallVSD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_InstallVSD.SelectedIndexChanged
        ' If the user changes his/her mind, return to an empty response.
        If cbo_InstallVSD.Text = "" Then
            MsgBox("Install VSDs on all centrifugal chillers?")
        Else
            InstallVSD = cbo_InstallVSD.Text
        End If
    End Sub

    Private Sub cbo_FreeCool_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FreeCool_YN.SelectedIndexChanged
        ' The user uses this subroutine to specify if free cooling should be added to the system.
        If cbo_FreeCool_YN.Text = "" Then
            MsgBox("Implement free cooling?")
        Else
            FreeCool_YN = cbo_FreeCool_YN.Text
        ' If free cooling is specified, allow the user the option to add a heat exchanger to separate the condenser water
        ' from the chilled water.
            If FreeCool_YN = "Yes" Then
                lbl_HEX_YN.Visible = True
                cbo_HEX_YN.Visible = True
                ' Each time free cooling turns on, HEXTemp goes back to 0; cbo_HEXTemp raises its
                ' event only when the selected index changes, so the approach already shown is
                ' stored again when a heat exchanger is chosen.
                HEXTemp = 0
            Else
                lbl_HEX_YN.Visible = False
                cbo_HEX_YN.Visible = False
                lbl_HEXTemp1.Visible = False
                lbl_HEXTemp2.Visible = False
                cbo_HEXTemp.Visible = False
            End If
        End If
    End Sub

    Private Sub cbo_HEX_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_HEX_YN.SelectedIndexChanged
        ' User has the option to specify if a heat excahnger is required to implement free cooling if the system is water-
        ' cooled.  If free cooling is implemented and a heat exchanger is required, then the approach temperature
        ' increases by about 5 F.
        If cbo_HEX_YN.Text = "" Then
            MsgBox("Heat exchanger required?")
        Else
            HEX_YN = cbo_HEX_YN.Text
            If HEX_YN = "Yes" Then
                lbl_HEXTemp1.Visible = True
                lbl_HEXTemp2.Visible = True
                cbo_HEXTemp.Visible = True
                If cbo_HEXTemp.Text <> "" Then
                    HEXTemp = cbo_HEXTemp.Text
                End If
            Else
                lbl_HEXTemp1.Visible = False
                lbl_HEXTemp2.Visible = False
                cbo_HEXTemp.Visible = False
                ' With no heat exchanger the approach is 0.
                HEXTemp = 0
            End If

        End If
    End Sub

    Private Sub cbo_HEXTemp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_HEXTemp.SelectedIndexChanged
        ' This subroutine allows the user to specify the approach temperature if a heat exchanger is used to separate the
        ' condenser water from the chilled water.
        If cbo_HEXTemp.Text = "" Then
            MsgBox("Heat exchanger approach temperature?")
        Else
            ' Items are the integers 5 to 20, so the text converts to a number here.
            HEXTemp = cbo_HEXTemp.Text
        End If
    End Sub

    Private Sub cbo_Refrig_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Refrig_YN.SelectedIndexChanged
        ' This subroutine allows the user to specify if a chiller refrigerant change is desired.
        If cbo_Refrig_YN.Text = "" Then
            MsgBox("Replace refrigerants?")
        Else
            Refrig_YN = cbo_Refrig_YN.Text
            If Refrig_YN = "Yes" Then
                lbl_CurrentRefrig.Visible = True
                cbo_CurrentRefrig.Visible = True
            Else
                lbl_CurrentRefrig.Visible = False
                cbo_CurrentRefrig.Visible = False
                lbl_ProposedRefrig.Visible = False
                cbo_ProposedRefrig.Visible = False
            End If
        End If
    End Sub

    Private Sub cbo_CurrentRefrig_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CurrentRefrig.SelectedIndexChanged
        ' The user needs to specifiy what the current refrigerant is before choosing to change the refrigerant
        ' and what the new refrigerant should be.
        If cbo_CurrentRefrig.Text = "" Then
            MsgBox("What is the current refrigerant?")
        Else
            CurrentRefrig = cbo_CurrentRefrig.Text
            ' The proposed list appears only after a current refrigerant is chosen.
            lbl_ProposedRefrig.Visible = True
            cbo_ProposedRefrig.Visible = True
        End If
    End Sub

    Private Sub cbo_ProposedRefrig_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ProposedRefrig.SelectedIndexChanged
        ' The user uses this subroutine to specify what refrigerant he/she desires to replace the current refrigerant with.
        If cbo_ProposedRefrig.Text = "" Then
            MsgBox("What is the proposed refrigerant?")
        Else
            ProposedRefrig = cbo_ProposedRefrig.Text
        End If
    End Sub

    Private Sub cmd_Help_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Help.Click
        CallHelp()
    End Sub

    Private Sub CallHelp()
    End Sub

    Private Sub cmd_GoBackOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_GoBackOutput.Click
        ' The user may wish to resave the data when he/she reaches the output screen.
        frm_Output.Show()
        ' Disposing this instance means the next time the screen opens, Load runs again and
        ' rebuilds every default from the shared variables.
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub cbo_IncreaseCHWT_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_IncreaseCHWT_YN.SelectedIndexChanged
        ' This subroutine allows the user to specify if he/she wishes to increase the chilled water temperature.  This
        ' option is allows the user to operate the chiller at a warmer temperature during times of the year when weather can sustain
        ' warmer chilled water.  If so, this option facilitates free cooling, which is generally more energy efficient than
        ' operation of the chiller's compressor(s).
        If cbo_IncreaseCHWT_YN.Text = "Yes" Then
            lbl_CurrentCHWT.Visible = True ' Show the current CHWT
            lbl_CurrentCHWT_2.Visible = True ' Show "ºF"
            txt_CurrentCHWT.Visible = True ' Show the current CHWT
            lbl_ProposedCHWT.Visible = True ' Change to "Proposed CHWT"
            lbl_ProposedCHWT_2.Visible = True ' Show "ºF"
            cbo_ProposedCHWT.Visible = True ' Show the option to choose a "Proposed CHWT"
            ' Refreshed each time the option is turned on, so it shows CHWT as it is at that
            ' moment.
            txt_CurrentCHWT.Text = CHWT ' Show the current CHWT for the comparison
        Else
            lbl_CurrentCHWT.Visible = False ' Don't show the current CHWT
            lbl_CurrentCHWT_2.Visible = False ' Don't show "ºF"
            txt_CurrentCHWT.Visible = False ' Don't show the current CHWT
            lbl_ProposedCHWT.Visible = False ' Don't show the proposed CHWT
            lbl_ProposedCHWT_2.Visible = False ' Don't show "ºF"
            cbo_ProposedCHWT.Visible = False ' Don't show the option to choose the proposed CHWT
        End If
    End Sub

    Private Sub cbo_DecreaseCWT_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_DecreaseCWT_YN.SelectedIndexChanged
        ' This subroutine allows the user to specify if he/she wishes to decrease the condenser water supply temperature.
        ' It is only available for water-cooled chillers.

        If cbo_DecreaseCWT_YN.Text = "Yes" Then
            ' Decrease and sliding CWT exclude each other: choosing decrease hides the sliding
            ' selector, and choosing sliding hides this one.
            Label10.Visible = True ' Show the text explaining that this option cannot be used with sliding CWT
            lbl_SlidingCWT_YN.Visible = False
            cbo_SlidingCWT_YN.Visible = False
            lbl_CurrentCWT.Visible = True ' Show the current CWT
            lbl_CurrentCWT_2.Visible = True ' Show "ºF"
            txt_CurrentCWT.Visible = True ' Show the current CWT
            lbl_ProposedCWT.Visible = True ' Change to "Proposed CWT"
            lbl_ProposedCWT_2.Visible = True ' Show "ºF"
            cbo_ProposedCWT.Visible = True ' Show the option to choose a "Proposed CWT"

            ' Set the text field to show the original tower return temp if CWT can decrease.
            txt_CurrentCWT.Text = CWT
        Else
            Label10.Visible = False ' Don't show the text explaining that this option cannot be used with sliding CWT
            lbl_SlidingCWT_YN.Visible = True
            cbo_SlidingCWT_YN.Visible = True
            lbl_CurrentCWT.Visible = False ' Don't show the current CWT
            lbl_CurrentCWT_2.Visible = False ' Don't show "ºF"
            txt_CurrentCWT.Visible = False ' Don't show the current CWT
            lbl_ProposedCWT.Visible = False ' Don't show the proposed CWT
            lbl_ProposedCWT_2.Visible = False ' Don't show "ºF"
            cbo_ProposedCWT.Visible = False ' Don't show the option to choose the proposed CWT

            ' Show the potential options for a sliding CWT system
            If cbo_CWTFollow.Items.Count = 0 Then
                Dim i As Integer
                For i = 2 To 20
                    cbo_CWTFollow.Items.Add(i)
                Next
            End If
        End If
    End Sub

    Private Sub cbo_ReplaceChillers_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ReplaceChillers_YN.SelectedIndexChanged
        If cbo_ReplaceChillers_YN.Text = "Yes" Then
            lbl_ReplaceChillers_Y.Visible = True ' Show the note that new chillers may be selected on the New Input Screen
        Else
            lbl_ReplaceChillers_Y.Visible = False ' Hide the note
        End If
    End Sub

    Private Sub cbo_SlidingCWT_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SlidingCWT_YN.SelectedIndexChanged
        If cbo_SlidingCWT_YN.Text = "Yes" Then
            Label9.Visible = True
            txt_CurrentCWT.Visible = True
            Label11.Visible = True
            Label12.Visible = True
            Label13.Visible = True
            txt_CurrentFollow.Visible = True
            txt_CurrentFollow.Text = CWT_Follow
            cbo_DecreaseCWT_YN.Visible = False
            lbl_CWTFollow.Visible = True
            lbl_CWTFollow_2.Visible = True
            cbo_CWTFollow.Visible = True

            txt_CurrentCWT.Visible = False

            ' Rebuilt without a selection, so cbo_DecreaseCWT_YN has empty text while hidden.
            cbo_DecreaseCWT_YN.Items.Clear()
            cbo_DecreaseCWT_YN.Items.Add("Yes")
            cbo_DecreaseCWT_YN.Items.Add("No")

        Else
            Label9.Visible = False
            cbo_DecreaseCWT_YN.Visible = True

            cbo_DecreaseCWT_YN.Items.Clear()
            cbo_DecreaseCWT_YN.Items.Add("Yes")
            cbo_DecreaseCWT_YN.Items.Add("No")
            ' Runs the decrease handler, which hides the proposed CWT controls, shows the sliding
            ' selector again and fills the offset list if it is empty.
            cbo_DecreaseCWT_YN.Text = "No"
            cbo_ProposedCWT.Items.Clear()

            For j = 65 To 90 ' Could be changed; just so wet bulb + 25 = warmest temp for wettest city (Miami)
                cbo_ProposedCWT.Items.Add(j)
            Next

            lbl_CWTFollow.Visible = False
            lbl_CWTFollow_2.Visible = False
            cbo_CWTFollow.Visible = False

            txt_CurrentFollow.Visible = False
            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False
        End If
    End Sub

    Private Sub cbo_UpgradeTower_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_UpgradeTower_YN.SelectedIndexChanged
        If cbo_UpgradeTower_YN.Text = "Yes" Then
            lbl_CurrentTower.Visible = True
            txt_CurrentTower.Visible = True
            lbl_ProposedTower.Visible = True
            cbo_ProposedTower.Visible = True
            txt_CurrentTower.Text = TowerType
        Else
            lbl_CurrentTower.Visible = False
            txt_CurrentTower.Visible = False
            lbl_ProposedTower.Visible = False
            cbo_ProposedTower.Visible = False
        End If
    End Sub

    Private Sub cbo_ProposedCHWT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ProposedCHWT.SelectedIndexChanged

    End Sub

    Private Sub cbo_ProposedCWT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ProposedCWT.SelectedIndexChanged
        ' CWT is taken from this list by cmd_InputNew while the list is visible.
    End Sub

    Private Sub cbo_VSDCHWPump_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_VSDCHWPump_YN.SelectedIndexChanged

    End Sub

    Private Sub cbo_VSDCWPump_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_VSDCWPump_YN.SelectedIndexChanged

    End Sub

    Private Sub cbo_CWTFollow_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_CWTFollow.SelectedIndexChanged

    End Sub

    Private Sub cbo_ProposedTower_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_ProposedTower.SelectedIndexChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        frm_HelpSavingsMeasures.Visible = True
    End Sub
End Class
