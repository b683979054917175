Imports System.Reflection

''' <summary>
''' Runs each test in a fresh working folder that holds the program's data folders, and answers
''' the program's message boxes so that a test never waits on one. Each answered message is kept
''' in Messages.
''' </summary>
Public MustInherit Class Screens

    Protected Messages As New List(Of String)
    Protected Answer As DialogResult = DialogResult.OK
    ''' <summary>The file a file dialog is given; Nothing cancels it.</summary>
    Protected PickFile As String
    Private WithEvents Watcher As Timer
    Private StartFolder As String

    Friend ReadOnly Property Forms As CWSAT.My.MyProject.MyForms
        Get
            Return CWSAT.My.MyProject.Forms
        End Get
    End Property

    <SetUp>
    Public Sub OpenWorkFolder()
        StartFolder = Directory.GetCurrentDirectory()
        Dim Program As String = Path.GetDirectoryName(GetType(Variables).Assembly.Location)
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "cwsat-" & Guid.NewGuid().ToString("N"))
        For Each DataFolder In {"WEATHER", "USERCHILLER", "OUTPUTDATA"}
            Directory.CreateDirectory(Path.Combine(Folder, DataFolder))
        Next
        File.Copy(Path.Combine(Program, "WEATHER", "Sample.txt"), Path.Combine(Folder, "WEATHER", "Sample.txt"))
        Directory.SetCurrentDirectory(Folder)
        Messages.Clear()
        Answer = DialogResult.OK
        PickFile = Nothing
        ' Each test starts with the globals of a fresh start of the program.
        For Each Shared_ In GetType(Variables).GetFields()
            If Shared_.FieldType.IsArray Then
                Array.Clear(CType(Shared_.GetValue(Nothing), Array), 0, CType(Shared_.GetValue(Nothing), Array).Length)
            Else
                Shared_.SetValue(Nothing, Nothing)
            End If
        Next
        WeatherLoaded = "No"
        Watcher = New Timer With {.Interval = 20}
        Watcher.Start()
    End Sub

    <TearDown>
    Public Sub CloseScreens()
        Watcher.Stop()
        For Each Screen As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            Screen.Dispose()
        Next
        Directory.SetCurrentDirectory(StartFolder)
    End Sub

    Private Sub Watcher_Tick(sender As Object, e As EventArgs) Handles Watcher.Tick
        For Each Box As Form In Application.OpenForms
            If Box.GetType().Name.Contains("MessageBox") Then
                Dim TextField = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(TextField Is Nothing, Box.Text, CStr(TextField.GetValue(Box))))
                Box.DialogResult = Answer
                Box.Close()
                Exit For
            ElseIf Box.GetType().Name = "DialogForm" Then
                Dim Buttons = Box.Controls.OfType(Of Button)()
                If PickFile Is Nothing Then
                    Buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                Else
                    Box.Controls.OfType(Of ComboBox)().First(Function(Name) Name.GetType() Is GetType(ComboBox) AndAlso Name.DropDownStyle = ComboBoxStyle.DropDown).Text = PickFile
                    Buttons.First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Lets the screens handle their pending events.</summary>
    Protected Sub Settle()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Opens the list and picks the entry the way a user does, so the screen's DropDown and
    ''' SelectedIndexChanged handlers run.
    ''' </summary>
    Protected Shared Sub Choose(Box As ComboBox, Entry As String)
        GetType(ComboBox).GetMethod("OnDropDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {EventArgs.Empty})
        Dim Index As Integer = -1
        For i = 0 To Box.Items.Count - 1
            If Box.Items(i).ToString() = Entry Then Index = i
        Next
        Assert.That(Index, [Is].GreaterThanOrEqualTo(0), Box.Name & " does not offer " & Entry)
        Box.SelectedIndex = Index
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a help icon.</summary>
    Protected Shared Sub ClickOn(Target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>Types into a box and leaves it, as the screens check entries when focus leaves.</summary>
    Protected Shared Sub Enter(Box As Control, Entry As String)
        Box.Text = Entry
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Enters a current system on the Input Screen as a user does: the sample location, the
    ''' cooling type, centrifugal (water-cooled) or reciprocating (air-cooled) chillers, or the
    ''' compressor given, of 200 tons with unknown full-load efficiency, a tower of 500 tons and constant-speed pumps, then goes
    ''' on to the Operating Schedule.
    ''' </summary>
    Protected Sub EnterSystem(Cool As String, Chillers As Integer, Optional Location As String = "Sample", Optional Compressor As String = Nothing)
        Dim Input = EnterPlant(Cool, Chillers, Location)
        For Chiller = 1 To Chillers
            Choose(CType(Input.Controls.Find("cbo_Compressor" & Chiller, True)(0), ComboBox), If(Compressor, If(Cool = "Water-Cooled", "Centrifugal", "Reciprocating")))
            Choose(CType(Input.Controls.Find("cbo_FLE_YN" & Chiller, True)(0), ComboBox), "No")
            Choose(CType(Input.Controls.Find("cbo_Capacity" & Chiller, True)(0), ComboBox), "200")
            Choose(CType(Input.Controls.Find("cbo_Age" & Chiller, True)(0), ComboBox), "5")
        Next
        Input.cmd_Chillers_OK.PerformClick()
        Enter(Input.txt_ElecCost, "0.1")
        Enter(Input.txt_NGCost, "6")
        Input.cmd_OpSchedule.PerformClick()
        Settle()
    End Sub

    ''' <summary>The Input Screen up to the chiller frames.</summary>
    Protected Function EnterPlant(Cool As String, Chillers As Integer, Optional Location As String = "Sample") As frm_Input
        Dim Input = Forms.frm_Input
        Input.Show()
        Settle()
        Choose(Input.txt_Location, Location)
        Choose(Input.cbo_NC, CStr(Chillers))
        Choose(Input.cbo_CHWT, "Default")
        Choose(Input.txt_CoolType, Cool)
        Input.cmd_Basics_OK.PerformClick()
        If Cool = "Water-Cooled" Then
            Choose(Input.cbo_CWT_YN, "No")
            Choose(Input.cbo_Follow, "7")
            Input.cmd_WaterCooled_OK.PerformClick()
            Choose(Input.cbo_TowerType, "2-Cell With 2-Speed Motors")
            Choose(Input.cbo_TowerNum, "1")
            Choose(Input.cbo_TowerSizing, "Tons")
            Choose(Input.cbo_TowerTonnage, "500")
            Choose(Input.cbo_FanType, "Axial")
            Input.cmd_Tower_OK.PerformClick()
        Else
            Choose(Input.cbo_OADT, "95")
            Choose(Input.cbo_AC_Source, "Outside")
            Choose(Input.cbo_AirFollow, "10")
            Input.cmd_AirCooled_OK.PerformClick()
        End If
        Choose(Input.cbo_CHWVariable_YN, "No")
        Choose(Input.cbo_CHWPumpFlow, "2.4")
        Choose(Input.cbo_CHWPumpMotorSize, "Unknown")
        Choose(Input.cbo_CHWPumpEff, "75")
        Choose(Input.cbo_CHWMotorEff, "90")
        If Cool = "Water-Cooled" Then
            Choose(Input.cbo_CWVariable_YN, "No")
            Choose(Input.cbo_CWPumpFlow, "3")
            Choose(Input.cbo_CWPumpMotorSize, "Unknown")
            Choose(Input.cbo_CWPumpEff, "75")
            Choose(Input.cbo_CWMotorEff, "90")
        End If
        Input.cmd_Pump_OK.PerformClick()
        Return Input
    End Function

    ''' <summary>
    ''' Weekdays 0800 to 1700 in every month, the same load for all months and chillers; on to the
    ''' Load Schedule.
    ''' </summary>
    Protected Sub EnterOperatingSchedule()
        Dim OpSchedule = Forms.frm_OpSchedule
        OpSchedule.cmd_Weekly1.PerformClick()
        OpSchedule.cmd_Monthly1.PerformClick()
        Choose(OpSchedule.cbo_Hvac_YN, "No")
        Choose(OpSchedule.cbo_Month_YN, "No")
        If NC > 1 Then Choose(OpSchedule.cbo_Chiller_YN, "No")
        OpSchedule.cmd_ScheduleInfo_OK.PerformClick()
        OpSchedule.cmd_LoadSchedule.PerformClick()
        Settle()
    End Sub

    ''' <summary>
    ''' The operating schedule above, and half the hours at 50 % load and half at 70 %. Then the
    ''' Output Screen.
    ''' </summary>
    Protected Sub EnterSchedules()
        EnterOperatingSchedule()
        Dim LoadSchedule = Forms.frm_LoadSchedule
        Enter(LoadSchedule.txt_Time_10000, "0")
        Enter(LoadSchedule.txt_Time_05000, "50")
        Enter(LoadSchedule.txt_Time_07000, "50")
        LoadSchedule.cmd_Output.PerformClick()
        Settle()
    End Sub

End Class
