' Lets the user import a year of hourly dry-bulb and wet-bulb temperatures from tab-separated text
' files, save them as a new weather location file in the WEATHER folder under the current
' directory, and delete user-added locations. Reading either a combined file or separate DB and WB
' files fills two form-level arrays, which the upload handler then writes out after 30 leading
' zero rows. In separate mode the DBread and WBread flags gate the upload, and the built-in
' station names in OriginalLocations block both overwriting and deleting those stations. The
' location list box is rebuilt from the folder contents on load and after each successful write or
' delete.
Imports System.IO

Public Class frm_WeatherUpload
    Dim tempfilename As String
    ''' <summary>
    ''' Holds dry-bulb values at indices 31 to 8790, which line up with output rows 31 to 8790 of
    ''' the written file; indices 0 to 30 are never filled, and the upload writes zeros in their
    ''' place.
    ''' </summary>
    Dim TempDBarray(8800) As Single
    Dim TempWBarray(8800) As Single
    ''' <summary>
    ''' Set only by a successful separate DB read and cleared by a failed one; the combined reader
    ''' changes neither this flag nor WBread.
    ''' </summary>
    Dim DBread As Boolean = False
    Dim WBread As Boolean = False
    ''' <summary>
    ''' Used only by the delete handler, where the Integer from StrComp is stored as a Boolean: a
    ''' match (0) becomes False and a mismatch (1 or -1) becomes True.
    ''' </summary>
    Dim StrCompareResult As Boolean
    ''' <summary>
    ''' Built-in station names, checked against the name typed for an upload and against the item
    ''' selected for deletion.
    ''' </summary>
    Dim OriginalLocations As String() = {"AK Anchorage", "AK Annette", "AK Barrow", "AK Bethel", "AK Bettles", "AK Big Delta", "AK Cold Bay", "AK Fairbanks", "AK Gulkana", "AK King Salmon", "AK Kodiak", "AK Kotzebue", "AK McGrath", "AK Nome", "AK St. Paul Island", "AK Talkeetna", "AK Yakutat", "AL Birmingham", "AL Huntsville", "AL Mobile", "AL Montgomery", "AR Fort Smith", "AR Little Rock", "AZ Phoenix", "BC Vancouver", "CA Arcata", "CA Bakersfield", "CA Daggett", "CA Fresno", "CA Long Beach", "CA Los Angeles", "CA Sacramento", "CA San Diego", "CA San Francisco", "CA Santa Maria", "CO Alamosa", "CO Boulder", "CO Colorado Springs", "CO Eagle", "CO Grand Junction", "CO Pueblo", "CT Bridgeport", "CT Hartford", "DE Wilmington", "FL Dayton Beach", "FL Jacksonville", "FL Key West", "FL Miami", "FL Tallahassee", "FL Tampa", "FL West Palm Beach", "GA Athens", "GA Atlanta", "GA Augusta", "GA Columbus", "GA Macon", "GA Savannah", "HI Hilo", "HI Honolulu", "HI Kahului", "HI Lihue", "IA Des Moines", "IA Mason City", "IA Sioux City", "IA Waterloo", "ID Boise", "ID Pocatello", "IL Chicago", "IL Moline", "IL Peoria", "IL Rockford", "IL Springfield", "IN Evansville", "KS Dodge City", "KS Goodland", "KS Topeka", "KS Wichita", "KY Covington", "KY Lexington", "KY Louisville", "LA Baton Rouge", "LA Lake Charles", "LA New Orleans", "LA Shreveport", "MA Boston", "MA Worcester", "MB Winnipeg", "MD Baltimore", "ME Caribou", "ME Portland", "MI Alpena", "MI Detroit", "MI Flint", "MI Grand Rapids", "MI Houghton", "MI Lansing", "MI Muskegon", "MI Sault Ste. Marie", "MI Traverse City", "MN Duluth", "MN International Falls", "MN Minneapolis", "MN Rochester", "MN St. Cloud", "MO Columbia", "MO Kansas City", "MO Saint Louis", "MO Springfield", "MS Jackson", "MS Meridian", "MT Billings", "MT Cut Bank", "MT Glasgow", "MT Great Falls", "MT Helena", "MT Kalispell", "MT LewisTown", "MT Miles City", "MT Missoula", "NB Fredericton", "NC Asheville", "NC Cape Hatteras", "NC Charlotte", "NC Greensboro", "NC Raleigh", "NC Wilmington", "ND Bismarck", "ND Fargo", "ND Minot", "NE Grand Island", "NE Norfolk", "NE North Platte", "NE Omaha", "NE Scottsbluff", "NH Concord", "NJ Atlantic City", "NJ Newark", "NL St Johns", "NM Albuquerque", "NM Tucumcari", "NS Halifax", "NV Elko", "NV Ely", "NV Las Vegas", "NV Reno", "NV Tonopah", "NV Winnemucca", "NY Albany", "NY Binghamton", "NY Buffalo", "NY Massena", "NY New York City", "NY Rochester", "NY Syracuse", "OH Akron", "OH Cleveland", "OH Columbus", "OH Dayton", "OH Mansfield", "OH Toledo", "OH Youngstown", "OK Oklahoma City", "OK Tulsa", "ON Ottawa", "ON Toronto", "OR Astoria", "OR Burns", "OR Medford", "OR North Bend", "OR Pendleton", "OR Portland", "OR Redmond", "PA Allentown", "PA Bradford", "PA Erie", "PA Harrisburg", "PA Philadelphia", "PA Pittsburgh", "PA Wilkes-Barre", "PA Williamsport", "PE Charlottetown", "PI Guam", "PR San Juan", "QC Quebec City", "RI Providence", "SC Charleston", "SC Columbia", "SC Greenville", "SD Huron", "SD Pierre", "SD Rapid City", "SD Sioux Falls", "SK Regina", "TN Bristol", "TN Chattanooga", "TN Knoxville", "TN Memphis", "TN Nashville", "TX Abilene", "TX Amarillo", "TX Austin", "TX Brownsville", "TX Corpus Christi", "TX El Paso", "TX Fort Worth", "TX Houston", "TX Lubbock", "TX Lufkin", "TX Midland", "TX Port Arthur", "TX San Angelo", "TX San Antonio", "TX Victoria", "TX Waco", "TX Wichita Falls", "UT Cedar City", "UT Salt Lake City", "VA Lynchburg", "VA Norfolk", "VA Richmond", "VA Roanoke", "VA Sterling", "VT Burlington", "WA Olympia", "WA Quillayute", "WA Seattle", "WA Spokane", "WA Yakima", "WI Eau Claire", "WI Green Bay", "WI La Crosse", "WI Madison", "WI Milwaukee", "WV Charleston", "WV Elkins", "WV Huntington", "WY Casper", "WY Cheyenne", "WY Lander", "WY Rock Springs", "WY Sheridan"}

    Private Sub frm_WeatherUpload_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call Locationlist()
    End Sub

    ''' <summary>
    ''' Combined mode shows the single file button and hides the separate DB and WB buttons; the
    ''' separate-mode handler below does the reverse.
    ''' </summary>
    Private Sub rdb_DBWBCombined_Click(sender As System.Object, e As System.EventArgs) Handles rdb_DBWBCombined.Click
        cmd_SelectFile.Visible = True
        cmd_SelectDBFile.Visible = False
        cmd_SelectWBFile.Visible = False
    End Sub

    Private Sub rdb_DBWBSeparate_Click(sender As System.Object, e As System.EventArgs) Handles rdb_DBWBSeparate.Click
        cmd_SelectFile.Visible = False
        cmd_SelectDBFile.Visible = True
        cmd_SelectWBFile.Visible = True
    End Sub

    Private Sub cmd_SelectFile_Click(sender As System.Object, e As System.EventArgs) Handles cmd_SelectFile.Click
        'to select a file 
        OpenFileDialogWeather.Filter = "Text Files (*.txt)|*.txt"
        If OpenFileDialogWeather.ShowDialog() = Windows.Forms.DialogResult.Cancel Then 'pop a warning message
            MsgBox("Please Select File")
            Exit Sub
        End If
        ' Kept in a form-level field and overwritten by each of the three file pickers.
        tempfilename = OpenFileDialogWeather.FileName

        Dim counter As Integer = 0
        Dim lineContents As String()
        Try
            Dim textfilelines = File.ReadAllLines(tempfilename)
            For Each line In textfilelines        'read the line one by one
                counter = counter + 1
                ' Stops after 8760 lines, one per hour of a year, so the highest index written is
                ' 8790 and stays inside arrays bounded at 8800; any further lines are ignored.
                If counter > 8760 Then            'array exceed the length
                    Exit For
                End If
                ' Column 0 is read as dry bulb and column 1 as wet bulb. A line with only one
                ' column makes lineContents(1) fail, and a non-numeric value makes CSng fail;
                ' either case lands in the Catch.
                lineContents = line.Split(vbTab)    'based on the data structure
                If counter > 0 Then
                    TempDBarray(counter + 30) = CSng(lineContents(0))
                    TempWBarray(counter + 30) = CSng(lineContents(1))
                End If
            Next
            ' The naming controls and the upload button appear only once the whole file has been
            ' parsed.
            txt_LocationName.Visible = True
            lbl_LocationName.Visible = True
            cmd_UploadFile.Visible = True
            txt_Status.Text = "File OK, Please Name the Location"
        Catch
            ' Values stored before the failing line stay in the arrays; only the upload button is
            ' hidden.
            cmd_UploadFile.Visible = False
            MsgBox("File Reading Error")
            Exit Sub
        End Try
    End Sub

    Private Sub cmd_SelectDBFile_Click(sender As System.Object, e As System.EventArgs) Handles cmd_SelectDBFile.Click
        'to select a file 
        OpenFileDialogWeather.Filter = "Text Files (*.txt)|*.txt"
        If OpenFileDialogWeather.ShowDialog() = Windows.Forms.DialogResult.Cancel Then 'pop a warning message
            MsgBox("Please Select File")
            Exit Sub
        End If
        tempfilename = OpenFileDialogWeather.FileName

        Dim counter As Integer = 0
        Dim lineContents As String()
        Try
            Dim textfilelines = File.ReadAllLines(tempfilename)
            For Each line In textfilelines        'read the line one by one
                counter = counter + 1
                If counter > 8760 Then            'array exceed the length
                    Exit For
                End If
                lineContents = line.Split(vbTab)    'based on the data structure
                If counter > 0 Then
                    ' The separate DB file is read from column 0 only, so a one-column file is
                    ' enough.
                    TempDBarray(counter + 30) = CSng(lineContents(0))
                End If
            Next
            txt_LocationName.Visible = True
            lbl_LocationName.Visible = True
            cmd_UploadFile.Visible = True
            txt_Status.Text = "File DB OK"
            DBread = True
        Catch
            DBread = False
            MsgBox("File DB Reading Error")
            Exit Sub
        End Try
    End Sub

    Private Sub cmd_SelectWBFile_Click(sender As System.Object, e As System.EventArgs) Handles cmd_SelectWBFile.Click
        'to select a file 
        OpenFileDialogWeather.Filter = "Text Files (*.txt)|*.txt"
        If OpenFileDialogWeather.ShowDialog() = Windows.Forms.DialogResult.Cancel Then 'pop a warning message
            MsgBox("Please Select File")
            Exit Sub
        End If
        tempfilename = OpenFileDialogWeather.FileName

        Dim counter As Integer = 0
        Dim lineContents As String()
        Try
            Dim textfilelines = File.ReadAllLines(tempfilename)
            For Each line In textfilelines        'read the line one by one
                counter = counter + 1
                If counter > 8760 Then            'array exceed the length
                    Exit For
                End If
                lineContents = line.Split(vbTab)    'based on the data structure
                If counter > 0 Then
                    ' The WB file also supplies its values in column 0, and they are stored at the
                    ' same offset as in the other readers.
                    TempWBarray(counter + 30) = CSng(lineContents(0))
                End If
            Next
            txt_LocationName.Visible = True
            lbl_LocationName.Visible = True
            cmd_UploadFile.Visible = True
            txt_Status.Text = "File WB OK"
            WBread = True
        Catch
            WBread = False
            MsgBox("File WB Reading Error")
            Exit Sub
        End Try
    End Sub

    Private Sub cmd_UploadFile_Click(sender As System.Object, e As System.EventArgs) Handles cmd_UploadFile.Click
        'to upload the temp array to the db file
        Dim path As String = Directory.GetCurrentDirectory() 'in debug file

        If txt_LocationName.Text = "" Then
            MsgBox("Please Name the Weather File")
            Exit Sub
        End If

        ' StrComp with CompareMethod.Text ignores case, so typing "ak anchorage" is rejected just
        ' like "AK Anchorage".
        For Each orilocation As String In OriginalLocations  'not allowed to replace the original locations
            If StrComp(orilocation, txt_LocationName.Text, CompareMethod.Text) = 0 Then
                MsgBox("Original locations can not be replaced")
                Exit Sub
            End If
        Next

        ' Combined mode checks no flag here, because its upload button is revealed only after a
        ' read succeeds.
        If rdb_DBWBSeparate.Checked = True Then
            If WBread = False Or DBread = False Then
                MsgBox("Please select both DB and WB file")
                Exit Sub
            End If
        End If

        Try
            Dim tempNewfilename As String = txt_LocationName.Text
            ' The typed name becomes the file name. StreamWriter replaces an existing file with
            ' the same name, so re-uploading under a user-added name overwrites that location.
            Using outfile As New StreamWriter(path + "\WEATHER\" + tempNewfilename + ".txt")
                ' Writes 8790 lines: for example, counter 1 to 30 each give "0 0 0 0 0", and
                ' counter 31 gives the first file line's DB and WB values. The result is 30 zero
                ' rows followed by 8760 data rows.
                For counter As Integer = 1 To 8790                          'write to new file (extra line in the original data)
                    If counter < 31 Then
                        outfile.WriteLine(CStr(0) + vbTab + CStr(0) + vbTab + CStr(0) + vbTab + CStr(0) + vbTab + CStr(0))  'missing data, set to 0
                    End If
                    If counter > 30 Then
                        ' Each data row has five tab-separated columns, with the first three
                        ' always 0, dry bulb in the fourth and wet bulb in the fifth.
                        outfile.WriteLine(CStr(0) + vbTab + CStr(0) + vbTab + CStr(0) + vbTab + CStr(TempDBarray(counter)) + vbTab + CStr(TempWBarray(counter)))  'after extra line
                    End If
                Next
            End Using
            txt_Status.Text = "Weather Location Added to Database"
            ' Refreshes the list box so the new location appears without reopening the form.
            Call Locationlist()
        Catch

            MsgBox("Error in Writing File")
            Exit Sub
        End Try

    End Sub

    Private Sub Locationlist()
        ' The list is cleared first so that repeated calls after uploads and deletes do not add
        ' duplicate entries.
        lst_Weather.Items.Clear()

        Dim fi As FileInfo() 'file info  variable
        Dim di As DirectoryInfo 'directory info variable
        Dim LocationName As String 'file name 
        Dim thisCurrentDirectory As String = Directory.GetCurrentDirectory()
        Dim spath As String

        di = New DirectoryInfo(thisCurrentDirectory + "\WEATHER\")  'apply the directory
        fi = di.GetFiles("*.txt")  'Getting all the files with ext *.txt
        For Each thisFile In fi 'Search the files with the *.txt ext
            spath = thisCurrentDirectory + "\WEATHER\" + thisFile.Name
            ' The file name without ".txt" is what the list shows, and the delete handler adds
            ' ".txt" back to rebuild the path.
            LocationName = System.IO.Path.GetFileNameWithoutExtension(spath)
            lst_Weather.Items.Add(LocationName)  'add into the list box
        Next
    End Sub

    Private Sub cmd_DeleteLocation_Click(sender As System.Object, e As System.EventArgs) Handles cmd_DeleteLocation.Click
        'to delete a weather station from the existing database

        If lst_Weather.SelectedIndex() = -1 Then  'nothing is selected
            MsgBox("Please select location to delete from database")
            Exit Sub
        End If

        Dim orilocation As String
        For Each orilocation In OriginalLocations  'not allowed to delete the original locations
            ' No CompareMethod is passed here, unlike the case-insensitive check used for uploads.
            StrCompareResult = StrComp(orilocation, lst_Weather.SelectedItem)
            ' A match stores False, and False compares equal to vbFalse (0), so only an exact name
            ' match stops the delete.
            If StrCompareResult = vbFalse Then
                MsgBox("Original locations can not be deleted")
                Exit Sub
            End If
        Next
        ' The file is removed only when the user answers Yes; a No answer simply leaves the
        ' handler.
        ExitYN = MsgBox("Are you sure you want to delete the location " & lst_Weather.SelectedItem & " ?", vbYesNo)
        Try
            If ExitYN = vbYes Then
                Dim path As String = Directory.GetCurrentDirectory() 'in debug file
                Dim strFilename As String
                strFilename = path + "\WEATHER\" & lst_Weather.SelectedItem & ".txt"
                ' An exception from the delete, for example when the file is locked by another
                ' program, is reported by the Catch and the list is not refreshed.
                File.Delete(strFilename)
                Call Locationlist()
                MsgBox("File Deleted")
            End If
        Catch
            MsgBox("Unable to delete the file, Please make sure it's not open in another Program")
            Exit Sub
        End Try
    End Sub

    Private Sub cmd_GoInput_Click(sender As System.Object, e As System.EventArgs) Handles cmd_GoInput.Click
        'go to input screen
        frm_Input.Show()
        ' The input form's Load handler is called explicitly after Show, so its setup runs again
        ' even if that form was already loaded.
        frm_Input.frm_Input_Load(frm_Input, e)
        Hide()
        ' The form is disposed after hiding, so its arrays and flags are released rather than kept
        ' for a later visit.
        Dispose()
    End Sub

    ''' <summary>
    ''' Has no body; the original-location checks are done inline in the upload and delete handlers.
    ''' </summary>
    Public Sub CheckOriginalLocations()
    End Sub

    ''' <summary>
    ''' The help window is shown by setting Visible rather than by calling Show, and this form stays
    ''' open behind it.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        'show the help window

        frm_HelpWeatherUpload.Visible = True
    End Sub


End Class
