' Handles the buttons of the results screen: moving to other screens, quitting, and exporting the
' run's inputs and results. Export is a two-step process. ExportToTextFile first writes the
' program-wide input and result values to OUTPUTDATA.TXT in an OUTPUTDATA folder under the current
' directory. The click handler then copies that file to the path the user picks and puts the
' chosen name in the window title. The copy step relies on the file having just been rewritten, so
' the write must come first.
Option Strict On
Option Explicit On
Imports System.IO
Partial Public Class frm_Output
    Inherits System.Windows.Forms.Form

    Private Sub cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        ' The MsgBox result is stored as an Integer and compared with vbYes. End stops the whole
        ' process at once, so unsaved data is lost and no form-closing handlers run.
        ExitYN = CInt(MsgBox("Are you sure you want to exit the program? (You may want to save your data.)", vbYesNo))
        If ExitYN = vbYes Then
            End
        End If
    End Sub
    Private Sub cmd_CurrentPump_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_CurrentPump.Click
        ' The form is hidden, not closed, so its contents survive and it can be shown again later.
        frm_CurrentPump.Show()
        Me.Hide()
    End Sub
    Private Sub cmd_Savings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Savings.Click
        ' With the default form instance, disposing it first makes the next reference create a new
        ' form. Show therefore always opens a freshly built savings screen, not an old one.
        frm_SavingsMeasures.Dispose()
        frm_SavingsMeasures.Show()

        Me.Hide()
    End Sub
    Private Sub cmd_Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Export.Click
        Dim DataFilePath As String
        Dim FileName As String
        Dim sourceFile As String, destinationFile As String

        FileName = "OUTPUTDATA.TXT"
        ' The directory is read before the save dialog opens, which can change the current
        ' directory. ExportToTextFile reads it at the same point, so both use the same source
        ' path.
        DataFilePath = Directory.GetCurrentDirectory
        Try
            ' Write errors inside this call are reported by its own handler and are not rethrown,
            ' so the copy below still goes ahead with whatever file is on disk.
            ExportToTextFile()
            sourceFile = DataFilePath & "\OUTPUTDATA\" & FileName
            If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                destinationFile = SaveFileDialog.FileName

                ' If there is no backslash, LastIndexOf returns -1 and Substring(0) keeps the
                ' whole string as the bare name.
                Dim lastbackslash As Integer = destinationFile.LastIndexOf("\")
                Dim FileName_Temp1 As String = destinationFile.Substring(lastbackslash + 1)
                ' A bare name shorter than 4 characters is compared whole, so it never matches
                ' ".txt".
                Dim FileName_Temp As String = If(FileName_Temp1.Length >= 4, FileName_Temp1.Substring((FileName_Temp1.Length) - 4, 4), FileName_Temp1)
                ' The check is case-sensitive. "Run1.txt" has its extension removed and put back
                ' once, but "Run1.TXT" passes through and ends as "Run1.TXT.txt".
                If FileName_Temp = ".txt" Then
                    destinationFile = destinationFile.Substring(0, destinationFile.Length - 4)
                End If

                ' Example: "D:\Runs\Run1.txt" becomes "D:\Runs\Run1", then "D:\Runs\Run1.txt";
                ' "D:\Runs\Run1" simply gains ".txt".
                destinationFile = destinationFile & ".txt"
                FileSystem.FileCopy(sourceFile, destinationFile)
                MsgBox("File exported to the folder")
                ' The title gets the name as typed in the dialog, before ".txt" is added. Entering
                ' "Run1" shows "Run1", not "Run1.txt".
                SavedDataFileName = FileName_Temp1
                ChangeHeaderText()
            End If
            Exit Sub
        Catch ex As Exception
            ' This catches failures from the dialog, the path handling and the copy alike.
            MsgBox("File write error.  Verify that the OUTPUTDATA.TXT and destination files are not in use.")
        End Try
    End Sub
    ''' <summary>
    ''' Every line is "label,value". Section headers end in ", 0" so they also have two
    ''' comma-separated fields. Which sections appear depends on CoolType, so the line count changes
    ''' between air-cooled and water-cooled runs. Values are converted to text with the current
    ''' culture's number format.
    ''' </summary>
    Private Sub ExportToTextFile()

        Dim a As Integer
        Dim File As String
        Dim k As Integer
        Dim l As Integer
        Dim n As Integer
        Dim DataFilePath As String
        Dim Stmt As String
        k = 1
        File = "OUTPUTDATA"


        DataFilePath = Directory.GetCurrentDirectory
        Try
            '******************** Writes to FILE *********************
            Using sw As New StreamWriter(DataFilePath & "\OUTPUTDATA\" & File & ".TXT")

                '****** frm_Input ********************
                sw.WriteLine("********** frm_Input *******************************, 0")

                '****************** fra_Basic ******************
                sw.WriteLine("********** fra_Basics ******************************, 0")
                ' The basic inputs are always written, whatever the cooling type.
                sw.WriteLine("Location_Old," & Location_Old)
                sw.WriteLine("NC_Old," & NC_Old)
                sw.WriteLine("CHWT_Old," & CHWT_Old)
                sw.WriteLine("CoolType_Old," & CoolType_Old)

                '******************** fra_AirCooled *************
                If CoolType = "Air-Cooled" Then
                    sw.WriteLine("********** fra_AirCooled *************, 0")
                    sw.WriteLine("OADT_Old," & OADT_Old)
                    sw.WriteLine("AC_Source_Old," & AC_Source_Old)
                    sw.WriteLine("Indoor_Old," & Indoor_Old)
                    sw.WriteLine("CAT_Follow_Old," & CAT_Follow_Old)
                End If
                '******************* fra_WaterCooled ************************
                If CoolType = "Water-Cooled" Then
                    sw.WriteLine("********** fra_WaterCooled ************************, 0")
                    sw.WriteLine("CWT_YN_Old," & CWT_YN)
                    sw.WriteLine("CWT_Old," & CWT_Old)
                    sw.WriteLine("CWT_Follow_Old," & CWT_Follow_Old)
                    '****************** fra_Tower ******************
                    sw.WriteLine("********** fra_Tower ******************************, 0")
                    sw.WriteLine("TowerType_Old," & TowerType_Old)
                    sw.WriteLine("TowerNum_Old," & TowerNum)
                    sw.WriteLine("TowerSizing_Old," & TowerSizing)
                    sw.WriteLine("FanHP_Old," & FanHP)
                    sw.WriteLine("TowerTonnage_Old," & TowerTonnage)
                    sw.WriteLine("FanNum_Old," & FanNum)
                    sw.WriteLine("FanType_Old," & FanType)
                End If

                '********************* fra_Pumps ******************************
                sw.WriteLine("********** fra_Pumps ******************************, 0")
                sw.WriteLine("CHWVariable_YN_Old," & CHWVariable_YN)
                sw.WriteLine("CHWPumpFlow_Old," & CHWPumpFlow)
                sw.WriteLine("CHWPumpMotorSize_Old," & CHWPumpMotorSize_Old)
                sw.WriteLine("CHWPumpEff_Old," & CHWPumpEff)
                sw.WriteLine("CHWMotorEff_Old," & CHWMotorEff)
                If CoolType = "Water-Cooled" Then
                    sw.WriteLine("CWVariable_YN_Old," & CWVariable_YN)
                    sw.WriteLine("CWPumpFlow_Old," & CWPumpFlow)
                    sw.WriteLine("CWPumpMotorSize_Old," & CWPumpMotorSize_Old)
                    sw.WriteLine("CWPumpEff_Old," & CWPumpEff)
                    sw.WriteLine("CWMotorEff_Old," & CWMotorEff)
                End If

                '********************** fra_CurrentChiller ********************
                sw.WriteLine("********** fra_CurrentChiller *********************, 0")
                ' One block of six lines is written per chiller, for indices 0 to NC_Old - 1. If
                ' NC_Old is 0, only the total line follows the header. Each array must hold at
                ' least NC_Old entries.
                For g As Integer = 0 To NC_Old - 1
                    Stmt = "Custom_Chiller_YN (" & CStr(g) & ")"
                    sw.WriteLine(Stmt & "," & Custom_Chiller_YN(g))
                    Stmt = "Old_Compressor (" & CStr(g) & ")"
                    sw.WriteLine(Stmt & "," & Old_Compressor(g))

                    Stmt = "FLE_YN (" & CStr(g) & ")"
                    sw.WriteLine(Stmt & "," & FLE_YN(g))

                    Stmt = "Old_Capacity (" & CStr(g) & ")"
                    sw.WriteLine(Stmt & "," & Old_Capacity(g))
                    ' Only the label changes for values above 10, because dividing by 1.0 leaves
                    ' the number as it is. For 12.5 the line is "Old_FLE (0) / 1.000,12.5".
                    If Old_FLE(g) > 10 Then
                        Stmt = "Old_FLE (" & CStr(g) & ") / 1.000"
                        sw.WriteLine(Stmt & "," & (Old_FLE(g) / 1.0))
                    Else
                        Stmt = "Old_FLE (" & CStr(g) & ")"
                        sw.WriteLine(Stmt & "," & Old_FLE(g))
                    End If

                    Stmt = "Old_Age (" & CStr(g) & ")"
                    sw.WriteLine(Stmt & "," & Old_Age(g))
                Next
                sw.WriteLine("ChillerTonnageTotal," & ChillerTonnageTotal)

                '************ fra_Cost ********************************
                sw.WriteLine("********** fra_Cost *******************************, 0")
                sw.WriteLine("ElecCost," & ElecCost)
                sw.WriteLine("NGCost," & NGCost)

                '******************* frm_OpSchedule **********************************
                sw.WriteLine("********** frm_OpSchedule *******************************, 0")
                ' There are seven Start/Finish pairs (indices 0–6) followed by twelve MonthHours
                ' entries (0–11).
                For l = 0 To 6
                    Stmt = "Start(" & CStr(l) & ")"
                    sw.WriteLine(Stmt & "," & Start(l))
                    Stmt = "Finish(" & CStr(l) & ")"
                    sw.WriteLine(Stmt & "," & Finish(l))
                Next

                For n = 0 To 11
                    Stmt = "MonthHours(" & CStr(n) & ")"
                    sw.WriteLine(Stmt & "," & MonthHours(n))
                Next
                sw.WriteLine("Hvac_YN," & Hvac_YN)
                sw.WriteLine("Month_YN," & Month_YN)
                sw.WriteLine("Chiller_YN," & Chiller_YN)

                '************** frm_LoadSchedule ***********************************
                sw.WriteLine("********** frm_LoadSchedule *******************************, 0")
                ' When Hvac_YN is "Yes", the load-bin arrays for every chiller and month are
                ' overwritten with a fixed profile before they are written. The bins total
                ' 0+0+1+5+13+23+26+19+9+3+1 = 100. This replaces any values entered earlier, and
                ' the change stays in the shared arrays after the export.
                If Hvac_YN = "Yes" Then
                    For a = 0 To NC_Old - 1
                        For n = 0 To 11
                            Time_0(a, n) = 0
                            Time_10(a, n) = 0
                            Time_20(a, n) = 1
                            Time_30(a, n) = 5
                            Time_40(a, n) = 13
                            Time_50(a, n) = 23
                            Time_60(a, n) = 26
                            Time_70(a, n) = 19
                            Time_80(a, n) = 9
                            Time_90(a, n) = 3
                            Time_100(a, n) = 1
                        Next
                    Next
                End If
                For a = 0 To NC_Old - 1
                    Stmt = "********* Chiller #" & CStr(a) & "*********"
                    sw.WriteLine(Stmt & "," & 0)
                    For n = 0 To 11
                        ' The two indices are joined with ";" instead of ",", so the label does
                        ' not add a field to the comma-separated line.
                        Stmt = "Time_0(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_0(a, n))
                        Stmt = "Time_10(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_10(a, n))
                        Stmt = "Time_20(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_20(a, n))
                        Stmt = "Time_30(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_30(a, n))
                        Stmt = "Time_40(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_40(a, n))
                        Stmt = "Time_50(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_50(a, n))
                        Stmt = "Time_60(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_60(a, n))
                        Stmt = "Time_70(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_70(a, n))
                        Stmt = "Time_80(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_80(a, n))
                        Stmt = "Time_90(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_90(a, n))
                        Stmt = "Time_100(" & CStr(a) & ";" & CStr(n) & ")"
                        sw.WriteLine(Stmt & "," & Time_100(a, n))
                    Next n
                Next a

                '******************* frm_Output ************************************
                sw.WriteLine("********** frm_Output ************************, 0")
                sw.WriteLine("ChillerEnergyTotal_Old," & ChillerEnergyTotal_Old)
                ' Each cost line is the energy figure times ElecCost, worked out at write time
                ' rather than read from a stored value.
                sw.WriteLine("ChillerEnergyTotal_Old * ElecCost," & ChillerEnergyTotal_Old * ElecCost)
                sw.WriteLine("xTowerEnergyTotal_Old," & xTowerEnergyTotal_Old)
                sw.WriteLine("xTowerEnergyTotal_Old * ElecCost," & xTowerEnergyTotal_Old * ElecCost)
                sw.WriteLine("PumpEnergyTotal_Old," & PumpEnergyTotal_Old)
                sw.WriteLine("PumpEnergyTotal_Old * ElecCost," & PumpEnergyTotal_Old * ElecCost)
                sw.WriteLine("CurrentEnergyTotal_Old," & CurrentEnergyTotal_Old)
                sw.WriteLine("CurrentEnergyTotal_Old * ElecCost," & CurrentEnergyTotal_Old * ElecCost)

                '************************ SAVINGS *****************************************
                sw.WriteLine("********** Savings Values ************************, 0")
                ' Electricity savings add up old minus new for the chiller, tower and pump. For
                ' example, chiller 1000→800, tower 200→150 and pump 300→300 give 200 + 50 + 0 =
                ' 250 kWh.
                sw.WriteLine("Electricity Savings (kWh)," & ChillerEnergyTotal_Old - ChillerkWhTotal + (xTowerEnergyTotal_Old - xTowerEnergyTotal) + (PumpEnergyTotal_Old - PumpEnergyTotal))
                ' This is the same sum times ElecCost. At 0.10 per kWh, the 250 kWh example gives
                ' 25.
                sw.WriteLine("Electricity Cost Savings ($)," & (ChillerEnergyTotal_Old - ChillerkWhTotal + (xTowerEnergyTotal_Old - xTowerEnergyTotal) + (PumpEnergyTotal_Old - PumpEnergyTotal)) * ElecCost)
                ' There is no old-system gas term, so any gas used by the new chillers is reported
                ' as negative savings. For example, 40 MMBtu gives -40, and at an NGCost of 8 that
                ' is -320.
                sw.WriteLine("Natural Gas Savings (MMBtu)," & -1 * ChillerMMBtuTotal)
                sw.WriteLine("Natural Gas Cost Savings ($)," & (-1 * ChillerMMBtuTotal * NGCost))
                ' The total adds the electricity and gas cost figures. With the examples above, 25
                ' + (-320) = -295.
                sw.WriteLine("Total Cost Savings ($)," & (ChillerEnergyTotal_Old - ChillerkWhTotal + (xTowerEnergyTotal_Old - xTowerEnergyTotal) + (PumpEnergyTotal_Old - PumpEnergyTotal)) * ElecCost + (-1 * ChillerMMBtuTotal * NGCost))

                ' Leaving from inside the Using block still disposes the writer, which flushes the
                ' text and closes the file before the copy step reads it.
                Exit Sub
            End Using
        Catch ex As Exception
            ' This catches failures to open or write the file, for example when the OUTPUTDATA
            ' folder does not exist.
            MsgBox("File write error.  Verify that the OUTPUTDATA.TXT file is not in use.")
        End Try
    End Sub

    Private Sub cmd_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CallHelp()
    End Sub
    Private Sub CallHelp()
    End Sub
    Public Sub ChangeHeaderText()
        ' The title is rebuilt from SavedDataFileName each time, so it shows only the most recent
        ' export name.
        Me.Text = "Output Screen : " & SavedDataFileName
    End Sub

    Private Sub cmd_ShowSystemGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ShowSystemGraphic.Click
        ' Unlike the navigation buttons, this leaves the output screen visible and shows the
        ' graphic alongside it.
        frm_SystemGraphicOutput.Visible = True
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Clicking the picture box opens the help window for this screen, without hiding it.
        frm_HelpOutput.Visible = True
    End Sub
    Private Sub cmd_ShowEnergyCostGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ShowEnergyCostGraphic.Click

        ' The savings graphic is also shown without hiding this form.
        frm_SavingsGraphic.Visible = True

    End Sub
End Class
