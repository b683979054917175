Option Explicit On

Partial Public Class frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the screen at its first step: only the basics frame is shown and open, with the
    ''' location list read afresh from the WEATHER folder. It is Public because frm_WeatherUpload
    ''' runs it again when it hands back, so that a location uploaded there is listed; such a call
    ''' keeps what was entered and only steps the screen back to its basics frame. When the user
    ''' comes back from the Output Screen to change the entries (RerunningFromOutput), every field
    ''' is filled from the stored globals, as frm_InputNew does, and each frame is confirmed again
    ''' with its OK button. Otherwise the fields start empty.
    ''' </summary>
    Public Sub frm_Input_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The saved file name is added to the title only when the data came from a saved file.
        Me.Text = "Input Screen"
        If SavedData_YN = "Yes" Then
            Me.Text = Me.Text + " : " + SavedDataFileName
        End If
        ' Every detail frame and chiller label starts hidden, and every frame open again, so the
        ' entries are confirmed frame by frame from the basics on.
        Me.fra_Basics.Enabled = True
        Me.cbo_CHWT.Enabled = True
        Me.cbo_NC.Enabled = True
        Me.fra_AirCooled.Visible = False
        Me.fra_AirCooled.Enabled = True
        Me.fra_WaterCooled.Visible = False
        Me.fra_WaterCooled.Enabled = True
        Me.fra_Pumps.Visible = False
        Me.fra_Pumps.Enabled = True
        Me.fra_Tower.Visible = False
        Me.fra_Tower.Enabled = True
        Me.fra_CurrentChiller.Visible = False
        Me.fra_CurrentChiller.Enabled = True
        Me.fra_Cost.Visible = False
        Me.cmd_OpSchedule.Visible = False
        Me.lbl_CompType.Visible = False
        Me.lbl_Capacity.Visible = False
        Me.lbl_Age.Visible = False
        Me.lbl_FLE1.Visible = False
        Me.lbl_FLE_YN1.Visible = False
        ' cmd_Chillers_OK locks each chiller's boxes one by one, so they are opened one by one.
        For Chiller = 1 To 5
            For Each BoxName As String In New String() {"cbo_Compressor", "cbo_FLE_YN", "cbo_Capacity", "cbo_Age", "cbo_FLE"}
                found = Me.Controls.Find(BoxName & Chiller, True)
                found(0).Enabled = True
            Next
        Next Chiller

        Call Locationlist()

        If RerunningFromOutput = True Then
            Call FillFromGlobals()
        End If

        ' The cost boxes keep what the user typed. Empty boxes show the stored cost, or a default
        ' when none is stored yet; their TextChanged handlers store the value shown.
        If RerunningFromOutput = True Or Me.txt_ElecCost.Text = "" Then
            If ElecCost > 0 Then
                ' For example, 0.08 shows as "0.080". There is always at least one digit before
                ' the point.
                Me.txt_ElecCost.Text = Format(ElecCost, "#0.000")
            Else
                Me.txt_ElecCost.Text = "0.100"
            End If
        End If
        If RerunningFromOutput = True Or Me.txt_NGCost.Text = "" Then
            If NGCost > 0 Then
                Me.txt_NGCost.Text = Format(NGCost, "#0.00")
            Else
                Me.txt_NGCost.Text = "1.00"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the locations the way frm_WeatherUpload.Locationlist does: one entry for each .txt
    ''' file of the WEATHER folder under the current directory, named without its extension. The
    ''' stored ChillerLocation stays selected when it is still listed.
    ''' </summary>
    Private Sub Locationlist()
        Dim fi As FileInfo() 'file info  variable
        Dim di As DirectoryInfo 'directory info variable
        Dim LocationName As String 'file name 
        Dim thisCurrentDirectory As String = Directory.GetCurrentDirectory()

        Filling = True
        Me.txt_Location.Items.Clear()
        di = New DirectoryInfo(thisCurrentDirectory + "\WEATHER\")  'apply the directory
        ' Without a WEATHER folder the list stays empty, and the basics OK asks for a location.
        If di.Exists Then
            fi = di.GetFiles("*.txt")  'Getting all the files with ext *.txt
            For Each thisFile In fi 'Search the files with the *.txt ext
                ' The name is taken from the file alone, so no path separator is involved.
                LocationName = System.IO.Path.GetFileNameWithoutExtension(thisFile.Name)
                Me.txt_Location.Items.Add(LocationName)  'add into the list
            Next
        End If
        If ChillerLocation <> "" AndAlso Me.txt_Location.Items.Contains(ChillerLocation) Then
            Me.txt_Location.Text = ChillerLocation
        End If
        Filling = False
    End Sub

    ''' <summary>
    ''' Fills each field from the stored globals, as frm_InputNew_Load does: each combo is cleared
    ''' and given only its stored value, so the screen opens showing the entered data, and the
    ''' DropDown handlers rebuild the full choice lists only when a list is opened. Setting a
    ''' combo's text selects that value, so its SelectedIndexChanged handler runs and shows the
    ''' boxes that follow, as when the user picks it.
    ''' </summary>
    Private Sub FillFromGlobals()
        Filling = True

        Me.cbo_NC.Items.Clear()
        Me.cbo_NC.Items.Add(NC)
        Me.cbo_NC.Text = NC

        Me.cbo_CHWT.Items.Clear()
        Me.cbo_CHWT.Items.Add(CHWT)
        Me.cbo_CHWT.Text = CHWT

        ' The location list was just read from the WEATHER folder, and the cooling method keeps
        ' its two entries, so both can still be changed.
        Me.txt_CoolType.Text = CoolType
        ' A CoolType other than these two strings leaves every cooling-specific combo as the
        ' designer built it.
        If CoolType = "Water-Cooled" Then
            Me.cbo_CWT_YN.Items.Clear()
            Me.cbo_CWT_YN.Items.Add(CWT_YN)
            Me.cbo_CWT_YN.Text = CWT_YN

            ' "Yes" shows the fixed CWT value and "No" shows the CWT_Follow value, never both; any
            ' other CWT_YN leaves the designer visibility.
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
            ' This visibility switch mirrors cbo_AC_Source_SelectedIndexChanged, so a change here
            ' needs the same change there.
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

        ' A motor size of 0 was entered as "Unknown".
        Me.cbo_CHWPumpMotorSize.Items.Clear()
        If CHWPumpMotorSize = 0 Then
            Me.cbo_CHWPumpMotorSize.Items.Add("Unknown")
            Me.cbo_CHWPumpMotorSize.Text = "Unknown"
        Else
            Me.cbo_CHWPumpMotorSize.Items.Add(CHWPumpMotorSize)
            Me.cbo_CHWPumpMotorSize.Text = CHWPumpMotorSize
        End If

        Me.cbo_CHWPumpEff.Items.Clear()
        Me.cbo_CHWPumpEff.Items.Add(CHWPumpEff)
        Me.cbo_CHWPumpEff.Text = CHWPumpEff

        Me.cbo_CHWMotorEff.Items.Clear()
        Me.cbo_CHWMotorEff.Items.Add(CHWMotorEff)
        Me.cbo_CHWMotorEff.Text = CHWMotorEff

        ' Condenser pump and tower fields are filled only for water-cooled plants.
        If CoolType = "Water-Cooled" Then
            Me.cbo_CWVariable_YN.Items.Clear()
            Me.cbo_CWVariable_YN.Items.Add(CWVariable_YN)
            Me.cbo_CWVariable_YN.Text = CWVariable_YN


            Me.cbo_CWPumpFlow.Items.Clear()
            Me.cbo_CWPumpFlow.Items.Add(CWPumpFlow)
            Me.cbo_CWPumpFlow.Text = CWPumpFlow

            Me.cbo_CWPumpMotorSize.Items.Clear()
            If CWPumpMotorSize = 0 Then
                Me.cbo_CWPumpMotorSize.Items.Add("Unknown")
                Me.cbo_CWPumpMotorSize.Text = "Unknown"
            Else
                Me.cbo_CWPumpMotorSize.Items.Add(CWPumpMotorSize)
                Me.cbo_CWPumpMotorSize.Text = CWPumpMotorSize
            End If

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

            ' The tonnage box belongs to the "Tons" sizing; with the other sizings the tonnage is
            ' worked out from the chillers when they are confirmed.
            If TowerSizing = "Tons" Then
                Me.cbo_TowerTonnage.Items.Clear()
                Me.cbo_TowerTonnage.Items.Add(TowerTonnage)
                Me.cbo_TowerTonnage.Text = TowerTonnage

                Me.cbo_FanType.Items.Clear()
                ' An empty FanType is shown as "Unknown", but the FanType global itself stays
                ' empty.
                If FanType = "" Then
                    Me.cbo_FanType.Items.Add("Unknown")
                    Me.cbo_FanType.Text = "Unknown"
                Else
                    Me.cbo_FanType.Items.Add(FanType)
                    Me.cbo_FanType.Text = FanType
                End If
            End If

            Me.cbo_FanHP.Items.Clear()
            Me.cbo_FanHP.Items.Add(FanHP)
            Me.cbo_FanHP.Text = FanHP

            Me.cbo_FanNum.Items.Clear()
            Me.cbo_FanNum.Items.Add(FanNum)
            Me.cbo_FanNum.Text = FanNum
        End If

        ' Controls are looked up by name plus chiller number, and the arrays are zero-based, hence
        ' Chiller - 1. With NC = 0 the loop does not run.
        For Chiller = 1 To NC
            ' The built-in list is chosen first, so that putting the stored name in the compressor
            ' box does not read a user-defined chiller's file again.
            tempcont = "rdb_Chiller" & Chiller & "N"
            found = Me.Controls.Find(tempcont, True)
            DirectCast(found(0), RadioButton).Checked = True

            tempcont = "cbo_Compressor" & Chiller
            found = Me.Controls.Find(tempcont, True)
            Dim Compcont = DirectCast(found(0), ComboBox)
            Compcont.Items.Clear()
            Compcont.Items.Add(Compressor(Chiller - 1))
            Compcont.Text = Compressor(Chiller - 1)

            ' Any compressor type other than the built-in ones is a user-defined chiller, named
            ' after its USERCHILLER file, so the chiller's "Y" radio button is checked.
            If Compressor(Chiller - 1) <> "Centrifugal" And Compressor(Chiller - 1) <> "Reciprocating" And Compressor(Chiller - 1) <> "Helical Rotary" And Compressor(Chiller - 1) <> "NG Engine" And Compressor(Chiller - 1) <> "NG Engine w/ HR" Then
                tempcont = "rdb_Chiller" & Chiller & "Y"
                found = Me.Controls.Find(tempcont, True)
                Dim ScrewYes = DirectCast(found(0), RadioButton)
                ScrewYes.Checked = True
                Custom_Chiller_YN(Chiller - 1) = "Yes"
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

            ' With "No", the combo shows column 7 of this chiller's EfficiencyData row in place of
            ' an entered value. If FLE_YN is neither "Yes" nor "No", cbo_FLE is left untouched.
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

        Filling = False
    End Sub

    ''' <summary>
    ''' Checks the costs, stores them, and goes on to the Operating Schedule. The button is shown
    ''' only once the chillers are confirmed, so every frame before it has passed its checks.
    ''' </summary>
    Private Sub cmd_OpSchedule_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_OpSchedule.Click
        If Not IsNumeric(Me.txt_ElecCost.Text) Then
            MsgBox("Please provide the Electricity Cost")
            Exit Sub
        ElseIf CSng(Me.txt_ElecCost.Text) < 0 Then
            MsgBox("Please provide the Electricity Cost")
            Exit Sub
        ElseIf Not IsNumeric(Me.txt_NGCost.Text) Then
            MsgBox("Please provide the Natural Gas Cost")
            Exit Sub
        ElseIf CSng(Me.txt_NGCost.Text) < 0 Then
            MsgBox("Please provide the Natural Gas Cost")
            Exit Sub
        End If
        ElecCost = CSng(Me.txt_ElecCost.Text)
        NGCost = CSng(Me.txt_NGCost.Text)

        frm_OpSchedule.Show()
        Me.Hide()
        Me.Close()
    End Sub

    ''' <summary>
    ''' frm_WeatherUpload hands back through frm_Input_Load, which lists the new location.
    ''' </summary>
    Private Sub cmd_WeatherUpload_Click(sender As System.Object, e As System.EventArgs) Handles cmd_WeatherUpload.Click
        frm_WeatherUpload.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' frm_DefineChiller shows this screen again as it was; the compressor lists read the
    ''' USERCHILLER folder each time they open, so a chiller defined there is offered at once.
    ''' </summary>
    Private Sub cmd_DefineChiller_Click(sender As System.Object, e As System.EventArgs) Handles cmd_DefineChiller.Click
        frm_DefineChiller.Show()
        Me.Hide()
    End Sub

    Private Sub cmd_Restart_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_Restart.Click
        Restartscreen(Me.Name)
    End Sub

    Private Sub cmd_Exit_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_Exit.Click
        ExitYN = MsgBox("Are you sure you want to exit the program? (You may want to save your data; if so, proceed to the Output screen to do so.)", MsgBoxStyle.YesNo)
        ' End stops the process at once, without running form closing handlers, so unsaved data
        ' is lost.
        If ExitYN = vbYes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' A new location makes the next calculation read its weather file: frm_CallSchedule reads
    ''' the file only while WeatherLoaded is "No". Choosing the same location again keeps the
    ''' weather already read.
    ''' </summary>
    Private Sub txt_Location_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles txt_Location.SelectedIndexChanged
        ' An empty text means no location is chosen yet, as while the list is read again.
        If Me.txt_Location.Text = "" Then
            Exit Sub
        End If
        If Me.txt_Location.Text <> ChillerLocation Then
            ChillerLocation = Me.txt_Location.Text
            WeatherLoaded = "No"
        End If
    End Sub

    ''' <summary>
    ''' Only "Water-Cooled" and "Air-Cooled" are offered; the calculation and the frames shown
    ''' next depend on these exact strings.
    ''' </summary>
    Private Sub txt_CoolType_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles txt_CoolType.SelectedIndexChanged
        If Me.txt_CoolType.Text = "" Then
            MsgBox("Please provide the Condenser Cooling Method")
            Exit Sub
        Else
            CoolType = Me.txt_CoolType.Text
        End If
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every open: "Default" followed by the values 20 to 60.
    ''' </summary>
    Private Sub cbo_CHWT_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_CHWT.DropDown
        Me.cbo_CHWT.Items.Clear()
        Me.cbo_CHWT.Items.Add("Default")
        For j = 20 To 60
            Me.cbo_CHWT.Items.Add(j)
        Next
    End Sub

    Private Sub cbo_CHWT_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbo_CHWT.SelectedIndexChanged
        ' An empty selection only shows a message and leaves CHWT at its previous value.
        If Me.cbo_CHWT.Text = "" Then
            MsgBox("Please provide the Chilled Water Temperature")
            Exit Sub
        Else
            ' "Default" is replaced by 44 before being stored, so CHWT never holds the word
            ' "Default".
            If Me.cbo_CHWT.Text = "Default" Then
                Me.cbo_CHWT.Text = 44
            End If
            CHWT = Me.cbo_CHWT.Text
        End If
    End Sub

    ''' <summary>
    ''' Each required basic entry left empty is named in a message and the frame stays open.
    ''' Otherwise the frame matching the cooling method opens and the basics are locked.
    ''' </summary>
    Private Sub cmd_Basics_OK_Click1(sender As System.Object, e As System.EventArgs) Handles cmd_Basics_OK.Click
        If Me.txt_Location.Text = "" Then
            MsgBox("Please provide the Geographic Location")
        ElseIf Me.cbo_NC.Text = "" Then
            MsgBox("Please provide the number of chillers")
        ElseIf Me.cbo_CHWT.Text = "" Or Me.cbo_CHWT.Text = "Default" Then
            MsgBox("Please provide the Chilled Water Temperature")
        ElseIf Me.txt_CoolType.Text = "" Then
            MsgBox("Please provide the Condenser Cooling Method")
        Else
            ' The handlers have stored these already; storing them again keeps the globals and
            ' the boxes the same however the boxes were filled.
            If Me.txt_Location.Text <> ChillerLocation Then
                ChillerLocation = Me.txt_Location.Text
                WeatherLoaded = "No"
            End If
            NC = Me.cbo_NC.Text
            CHWT = Me.cbo_CHWT.Text
            CoolType = Me.txt_CoolType.Text
            ' The frame shown matches CoolType.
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

    Private Sub cbo_OADT_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_OADT.DropDown
        Me.cbo_OADT.Items.Clear()
        ' The outdoor air design temperature can be picked from 80 to 110.
        For j = 80 To 110
            Me.cbo_OADT.Items.Add(j)
        Next
    End Sub

    Private Sub cbo_OADT_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbo_OADT.SelectedIndexChanged
        ' An empty selection leaves OADT unchanged.
        If Me.cbo_OADT.Text = "" Then
            MsgBox("Please provide the Outdoor Air Design Temperature")
        Else
            OADT = Me.cbo_OADT.Text
        End If
    End Sub

    ''' <summary>
    ''' Only "Inside" and "Outside" are offered. The visibility switch in SelectedIndexChanged
    ''' depends on these exact strings.
    ''' </summary>
    Private Sub cbo_AC_Source_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_AC_Source.DropDown
        Me.cbo_AC_Source.Items.Clear()
        Me.cbo_AC_Source.Items.Add("Inside")
        Me.cbo_AC_Source.Items.Add("Outside")
    End Sub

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

    Private Sub cbo_indoor_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_indoor.DropDown
        Me.cbo_indoor.Items.Clear()
        ' The inside air temperature can be picked from 60 to 90.
        For j = 60 To 90
            Me.cbo_indoor.Items.Add(j)
        Next
    End Sub

    Private Sub cbo_indoor_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbo_indoor.SelectedIndexChanged
        If Me.cbo_indoor.Text = "" Then
            MsgBox("Please provide the average inside air temperature")
            Exit Sub
        Else
            Indoor = Me.cbo_indoor.Text
        End If
    End Sub

    Private Sub cbo_AirFollow_DropDown1(sender As Object, e As System.EventArgs) Handles cbo_AirFollow.DropDown
        Me.cbo_AirFollow.Items.Clear()
        ' The following temperature difference can be picked from 2 to 30.
        For j = 2 To 30
            Me.cbo_AirFollow.Items.Add(j)
        Next
    End Sub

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
