''' <summary>
''' Drives the input screens as a user would, clicking buttons with PerformClick and picking list
''' entries through Choose, then checks which forms are shown and the globals the entries set. Most
''' tests show their form and call Settle before touching its controls, and the tests usually call
''' Settle again after a click that switches screens. Texts reported to the user are checked through
''' Messages, while PickFile and Answer are set ahead of the click that uses them. Forms are read
''' again from Forms wherever an earlier one may have been closed or replaced.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class InputTests
    Inherits Screens

    <Test>
    Public Sub IntroductionContinuesToTheInputScreen()
        Dim Intro = Forms.frm_Intro
        Intro.Show()
        Assert.That(Intro.lbl_Description.Text, [Is].Not.Empty)
        Intro.cmd_Enter.PerformClick()
        Settle()
        Assert.That(Forms.frm_Input.Visible And Not Intro.Visible, [Is].True)
        ' Sample is the location the later tests pick, so it must already be among the input
        ' screen's entries.
        Assert.That(Forms.frm_Input.txt_Location.Items.Contains("Sample"), [Is].True)
    End Sub

    <Test>
    Public Sub EntriesLandInTheGlobalsTheCalculationReads()
        Dim Input = Forms.frm_Input
        Input.Show()
        Settle()
        ' Clicking OK before any location is chosen must stop at the first check: the message
        ' names the missing location and the water-cooled frame stays hidden.
        Input.cmd_Basics_OK.PerformClick()
        Assert.That(Messages, Has.Member("Please provide the Geographic Location"))
        Assert.That(Input.fra_WaterCooled.Visible, [Is].False)

        EnterSystem("Water-Cooled", 2)
        Assert.That(ChillerLocation, [Is].EqualTo("Sample"))
        Assert.That(CoolType, [Is].EqualTo("Water-Cooled"))
        Assert.That(NC, [Is].EqualTo(2))
        Assert.That(CHWT, [Is].EqualTo(44))
        Assert.That(CWT_YN, [Is].EqualTo("No"))
        Assert.That(CWT_Follow, [Is].EqualTo(7))
        Assert.That(TowerType, [Is].EqualTo("2-Cell With 2-Speed Motors"))
        Assert.That(TowerTonnage, [Is].EqualTo(500))
        Assert.That(CHWPumpFlow, [Is].EqualTo(2.4F))
        Assert.That(Compressor(1), [Is].EqualTo("Centrifugal"))
        Assert.That(Capacity(1), [Is].EqualTo(200))
        Assert.That(Capacity_Index(1), [Is].EqualTo(1))
        Assert.That(ElecCost, [Is].EqualTo(0.1F))
        Assert.That(NGCost, [Is].EqualTo(6))
        Assert.That(Forms.frm_OpSchedule.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub ChillerWithoutCompressorIsRefused()
        Dim Input = Forms.frm_Input
        Input.Show()
        Settle()
        Choose(Input.txt_Location, "Sample")
        Choose(Input.cbo_NC, "1")
        Choose(Input.cbo_CHWT, "Default")
        Choose(Input.txt_CoolType, "Air-Cooled")
        Input.cmd_Basics_OK.PerformClick()
        Choose(Input.cbo_OADT, "95")
        Choose(Input.cbo_AC_Source, "Outside")
        Choose(Input.cbo_AirFollow, "10")
        Input.cmd_AirCooled_OK.PerformClick()
        ' No compressor has been chosen before the pump step, so clicking pump OK must leave the
        ' current-chiller frame hidden and report at least one message.
        Input.cmd_Pump_OK.PerformClick()
        Assert.That(Input.fra_CurrentChiller.Visible, [Is].False)
        Assert.That(Messages, [Is].Not.Empty)
    End Sub

    <Test>
    Public Sub AirCooledReciprocatingCapacityMeetsItsTableRow()
        EnterSystem("Air-Cooled", 1)
        Assert.That(Compressor(0), [Is].EqualTo("Reciprocating"))
        ' Array_RData_Air is read only after a new frm_CallChiller has been shown and closed; the
        ' row picked by Capacity_Index(0) must hold 200 in column 1.
        Dim CallChiller As New frm_CallChiller
        CallChiller.Show()
        CallChiller.Close()
        Assert.That(Array_RData_Air(Capacity_Index(0), 1), [Is].EqualTo(200))
    End Sub

    <Test>
    Public Sub UploadedWeatherBecomesALocationAndCanBeDeleted()
        Dim Uploaded = Path.Combine(Directory.GetCurrentDirectory(), "upload.txt")
        ' 8760 rows, one per hour of a 365-day year, each holding the two tab-separated values 70
        ' and 60.
        File.WriteAllLines(Uploaded, Enumerable.Range(1, 8760).Select(Function(Hour) "70" & vbTab & "60"))
        Dim Input = Forms.frm_Input
        Input.Show()
        Settle()
        Input.cmd_WeatherUpload.PerformClick()
        Settle()
        Dim Upload = Forms.frm_WeatherUpload
        Assert.That(Upload.Visible And Not Input.Visible, [Is].True)
        ClickOn(Upload.rdb_DBWBCombined)
        ' PickFile must hold the path before cmd_SelectFile is clicked, since that click is the
        ' one that reads the file.
        PickFile = Uploaded
        Upload.cmd_SelectFile.PerformClick()
        Settle()
        Assert.That(Upload.txt_Status.Text, [Is].EqualTo("File OK, Please Name the Location"))
        Upload.txt_LocationName.Text = "Uploaded Place"
        Upload.cmd_UploadFile.PerformClick()
        Assert.That(Upload.lst_Weather.Items.Contains("Uploaded Place"), [Is].True)
        Dim Rows = File.ReadAllLines(Path.Combine("WEATHER", "Uploaded Place.txt"))
        ' 8760 written rows plus 30 leading lines make 8790, so index 30 is the first uploaded
        ' row, stored with three 0 columns ahead of the uploaded 70 and 60.
        Assert.That(Rows.Length, [Is].EqualTo(8790))
        Assert.That(Rows(30), [Is].EqualTo("0" & vbTab & "0" & vbTab & "0" & vbTab & "70" & vbTab & "60"))

        Upload.cmd_GoInput.PerformClick()
        Settle()
        Assert.That(Forms.frm_Input.txt_Location.Items.Contains("Uploaded Place"), [Is].True)

        Forms.frm_Input.cmd_WeatherUpload.PerformClick()
        Settle()
        ' Upload is read from Forms again instead of reusing the earlier reference, because the
        ' screen was left for the input form and then reopened.
        Upload = Forms.frm_WeatherUpload
        ' Answer is set to Yes before the delete click, which the test expects to end with File
        ' Deleted and the entry gone from the list.
        Answer = DialogResult.Yes
        Upload.lst_Weather.SelectedItem = "Uploaded Place"
        Upload.cmd_DeleteLocation.PerformClick()
        Assert.That(Messages, Has.Member("File Deleted"))
        Assert.That(Upload.lst_Weather.Items.Contains("Uploaded Place"), [Is].False)
    End Sub

    <Test>
    Public Sub UploadKeepsOriginalLocationsAndAFileThatFailsToRead()
        Dim Good = Path.Combine(Directory.GetCurrentDirectory(), "good.txt")
        File.WriteAllLines(Good, Enumerable.Range(1, 8760).Select(Function(Hour) "70" & vbTab & "60"))
        Dim Bad = Path.Combine(Directory.GetCurrentDirectory(), "bad.txt")
        ' The second row has one value instead of two, so selecting this file must give a reading
        ' error and hide the upload button.
        File.WriteAllLines(Bad, {"71" & vbTab & "61", "72"})
        Dim Original = Path.Combine("WEATHER", "FL Miami.txt")
        ' The FL Miami file is overwritten with a marker text so the later check can tell whether
        ' uploading under that same name replaced it.
        File.WriteAllText(Original, "as shipped")
        Forms.frm_Input.Show()
        Settle()
        Forms.frm_Input.cmd_WeatherUpload.PerformClick()
        Settle()
        Dim Upload = Forms.frm_WeatherUpload
        ClickOn(Upload.rdb_DBWBCombined)
        PickFile = Good
        Upload.cmd_SelectFile.PerformClick()
        Settle()
        Upload.txt_LocationName.Text = "FL Miami"
        Upload.cmd_UploadFile.PerformClick()
        Assert.That(File.ReadAllText(Original), [Is].EqualTo("as shipped"))

        PickFile = Bad
        Upload.cmd_SelectFile.PerformClick()
        Settle()
        Assert.That(Messages, Has.Member("File Reading Error"))
        Assert.That(Upload.cmd_UploadFile.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub DefinedChillerIsPlottedSavedAndOfferedAsACompressor()
        Dim Input = Forms.frm_Input
        Input.Show()
        Settle()
        Input.cmd_DefineChiller.PerformClick()
        Settle()
        Dim Define = Forms.frm_DefineChiller
        Assert.That(Define.Visible, [Is].True)
        ' Four kW-per-ton values, at what the names give as 100, 75, 50 and 25 percent, become the
        ' four plotted points and an equation with an X^3 term.
        Define.txt_kWPerTon100.Text = "0.6"
        Define.txt_kWPerTon75.Text = "0.55"
        Define.txt_kWPerTon50.Text = "0.5"
        Define.txt_kWPerTon25.Text = "0.6"
        Define.txt_CustomCapacity.Text = "350"
        Define.cmd_DefineChiller.PerformClick()
        Assert.That(Define.PowerChart.Series(0).Points.Count, [Is].EqualTo(4))
        Assert.That(Define.txt_Equation.Text, Does.Contain("*(X^3)"))
        Define.cbo_CompressorType.SelectedItem = "Helical Rotary"
        Define.txt_ChillerName.Text = "My Screw"
        Define.cmd_Save.PerformClick()
        Assert.That(Messages, Has.Member("Chiller Added to Database"))
        Assert.That(Define.lst_Chillers.Items.Contains("My Screw"), [Is].True)
        Define.cmd_Input.PerformClick()
        Settle()

        ' EnterPlant returns the input form it leaves open, so Input is reassigned before the
        ' chiller controls are used.
        Input = EnterPlant("Water-Cooled", 1)
        Input.rdb_Chiller1Y.Checked = True
        Choose(Input.cbo_Compressor1, "My Screw")
        Assert.That(CustomCompressorType(0), [Is].EqualTo("Helical Rotary"))
        Assert.That(CustomCapacity(0), [Is].EqualTo(350))
        Assert.That(Capacity(0), [Is].EqualTo(350))
        ' CustomFLE(0) takes 0.6, the value typed in txt_kWPerTon100, and both capacity globals
        ' take the 350 typed as the custom capacity.
        Assert.That(CustomFLE(0), [Is].EqualTo(0.6F))
    End Sub

    <Test>
    Public Sub RestartScreenStartsTheInputScreenOver()
        Dim Input = Forms.frm_Input
        Input.Show()
        Settle()
        Choose(Input.cbo_NC, "3")
        Input.cmd_Restart.PerformClick()
        Settle()
        ' Restart disposes the form held in Input and Forms.frm_Input then yields a new one, so
        ' every later line goes through Forms rather than Input.
        Assert.That(Input.IsDisposed, [Is].True)
        Assert.That(Forms.frm_Input.Visible, [Is].True)
        Assert.That(Forms.frm_Input.cbo_NC.Text, [Is].EqualTo(""))
        ClickOn(Forms.frm_Input.PictureBox1)
        Assert.That(Forms.frm_HelpInputNew.Visible, [Is].True)
        Assert.That(Forms.frm_HelpInputNew.TextBox1.Text, [Is].Not.Empty)
    End Sub

End Class
