' Drives the per-chiller input rows of the form, where five parallel sets of controls differ only
' by the trailing digit in their names. Each handler reads that digit from the sender's name and
' writes the control's text into the matching zero-based slot of arrays such as Compressor,
' Capacity, Age, FLE_YN and FLE. It then finds sibling controls of the same row with Controls.Find
' to refill or show them. Choosing a compressor clears the capacity list and, when the row's
' custom radio button is checked, loads a tab-separated USERCHILLER text file that pre-fills
' efficiency and capacity. The efficiency yes/no answer then decides which capacity list is
' offered, keyed on compressor type and CoolType.
Imports System.IO

Partial Public Class frm_InputNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the compressor list every time a box drops down, so it reflects the row's radio
    ''' button and CoolType at that moment. Items are gathered in a throwaway ComboBox and then
    ''' copied into whichever of the five boxes raised the event.
    ''' </summary>
    Private Sub cbo_Compressor_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Compressor5.DropDown, cbo_Compressor4.DropDown, cbo_Compressor3.DropDown, cbo_Compressor2.DropDown, cbo_Compressor1.DropDown
        '**NOTE: DropDown subroutine MUST GO BEFORE text/selectedindexchange subroutine becuase .clear makes the cbo_FLE_YN = "".

        Dim a As ComboBox
        Dim CurrentCtl As String
        Dim CompTemp As New System.Windows.Forms.ComboBox
        CompTemp.Items.Clear()

        ''TRY TO FIND THE COMPRESSOR COMBO BOX THAT ROCKED THE DROP/DOWN EVENT
        ''matching sender.name to the phsyical name of the compressor combo boxes.....
        Select Case sender.name
            ' A row whose Y radio button is unchecked jumps to the built-in types; a checked one
            ' falls through to the list of custom files.
            Case "cbo_Compressor1"
                If rdb_Chiller1Y.Checked = False Then GoTo StandardCompressors
            Case "cbo_Compressor2"
                If rdb_Chiller2Y.Checked = False Then GoTo StandardCompressors
            Case "cbo_Compressor3"
                If rdb_Chiller3Y.Checked = False Then GoTo StandardCompressors
            Case "cbo_Compressor4"
                If rdb_Chiller4Y.Checked = False Then GoTo StandardCompressors
            Case "cbo_Compressor5"
                If rdb_Chiller5Y.Checked = False Then GoTo StandardCompressors
        End Select

        '*********************************************************************************** CUSTOM
        'not all compressors are shown for WATER AND AIR'' COOLED
        'Create List for "Get All User Files".... this could be an empty list
        Dim DirectoryPath As String
        Dim SourceDirectory As DirectoryInfo
        Dim compFiles() As FileInfo
        Dim compFileName As String
        Dim aFile As FileInfo
        Dim CustomChiller As String

        ' The folder is resolved against the process's current working directory, not the
        ' executable's folder, so the list follows any change of working directory.
        DirectoryPath = Directory.GetCurrentDirectory
        SourceDirectory = New DirectoryInfo(DirectoryPath + "\USERCHILLER\")
        ' A missing or empty USERCHILLER folder gives an empty list.
        If SourceDirectory.Exists Then
            compFiles = SourceDirectory.GetFiles("*.txt")
        Else
            compFiles = New FileInfo() {}
        End If

        ' Each .txt file becomes one entry named by its file name without extension;
        ' InputCutomChiller later rebuilds the path from that name plus ".TXT".
        For Each aFile In compFiles
            CustomChiller = (DirectoryPath + "\USERCHILLER\" + aFile.Name)
            compFileName = IO.Path.GetFileNameWithoutExtension(CustomChiller)
            CompTemp.Items.Add(compFileName)
        Next

        GoTo skip1000
' Water-Cooled offers five types in this order: Centrifugal, Reciprocating, Helical Rotary, NG
' Engine, NG Engine w/ HR. Any other CoolType, such as Air-Cooled, offers only Reciprocating and
' Helical Rotary.
StandardCompressors:
        If CoolType = "Water-Cooled" Then CompTemp.Items.Add("Centrifugal")
        CompTemp.Items.Add("Reciprocating")
        CompTemp.Items.Add("Helical Rotary")
        If CoolType = "Water-Cooled" Then CompTemp.Items.Add("NG Engine")
        If CoolType = "Water-Cooled" Then CompTemp.Items.Add("NG Engine w/ HR")

skip1000:

        '***********************************************************************************
        a = CType(sender, ComboBox)
        CurrentCtl = a.Name
        Dim switch As String = CurrentCtl
        ' Each case clears its box before copying, so repeated drop-downs do not duplicate
        ' entries; a sender name that matches no case leaves every box untouched.
        Select Case switch
            Case cbo_Compressor1.Name
                cbo_Compressor1.Items.Clear()
                For Each aptr As String In CompTemp.Items
                    cbo_Compressor1.Items.Add(aptr)
                Next

            Case cbo_Compressor2.Name
                cbo_Compressor2.Items.Clear()
                For Each aptr As String In CompTemp.Items
                    cbo_Compressor2.Items.Add(aptr)
                Next

            Case cbo_Compressor3.Name
                cbo_Compressor3.Items.Clear()
                For Each aptr As String In CompTemp.Items
                    cbo_Compressor3.Items.Add(aptr)
                Next

            Case cbo_Compressor4.Name
                cbo_Compressor4.Items.Clear()
                For Each aptr As String In CompTemp.Items
                    cbo_Compressor4.Items.Add(aptr)
                Next

            Case cbo_Compressor5.Name
                cbo_Compressor5.Items.Clear()
                For Each aptr As String In CompTemp.Items
                    cbo_Compressor5.Items.Add(aptr)
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Records the compressor for a row and resets what depends on it: the capacity list is
    ''' emptied, a custom row is pre-filled from its file, and the efficiency yes/no box is either
    ''' forced to No or made visible.
    ''' </summary>
    Private Sub cbo_Compressor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Compressor5.SelectedIndexChanged, cbo_Compressor4.SelectedIndexChanged, cbo_Compressor3.SelectedIndexChanged, cbo_Compressor2.SelectedIndexChanged, cbo_Compressor1.SelectedIndexChanged
        Dim a As ComboBox
        Dim ChillerNum As Integer
        ' Index 14 is the first character after "cbo_Compressor", so "cbo_Compressor3" gives 3 and
        ' writes slot 2; only single-digit suffixes work.
        ChillerNum = sender.name.Substring(14, 1)
        Compressor(ChillerNum - 1) = sender.Text

        'Reset all the combo boxes for chiller capacity and for FLE info ??if type of compressor changes??
        tempcont = "cbo_Capacity" & ChillerNum
        ' Controls.Find with True also searches nested containers; found(0) requires that a
        ' control with this exact name exists.
        found = Me.Controls.Find(tempcont, True)
        a = CType(found(0), ComboBox)
        a.Items.Clear()

        tempcont = "rdb_Chiller" & ChillerNum & "Y"
        found = Me.Controls.Find(tempcont, True)
        Dim b As RadioButton
        b = CType(found(0), RadioButton)
        ' Runs after the capacity list is cleared, so the capacity item added from the file is not
        ' wiped.
        If b.Checked = True Then
            InputCutomChiller(sender.Name)
        End If


        tempcont = "cbo_FLE_YN" & ChillerNum
        found = Me.Controls.Find(tempcont, True)
        a = CType(found(0), ComboBox)

        ' An empty compressor only prompts and leaves the efficiency box as it was.
        If Compressor(ChillerNum - 1) = "" Then
            MsgBox("Please provide the Compressor Type")
        Else
            ' Engine types get a single No choice, so only the engine capacity table in the No
            ' branch of cbo_FLE_YN_SelectedIndexChanged can apply to them.
            If Compressor(ChillerNum - 1) = "NG Engine" Or Compressor(ChillerNum - 1) = "NG Engine w/ HR" Then
                a.Items.Clear()
                a.Items.Add("No")
                a.Text = "No"
            Else
                a.Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads a custom chiller definition for the row named by SenderName and copies its capacity
    ''' and efficiency into that row's boxes. The file is tab-separated; only the first, second,
    ''' fourth and seventh rows are read, and every other row is skipped.
    ''' </summary>
    Private Sub InputCutomChiller(ByVal SenderName As String)
        Dim ChillerNum As Integer
        ChillerNum = SenderName.Substring(14, 1)

        'READ IN THE DATA and Set to the chiller values
        'Get Current Directory
        Dim DirectoryPath As String

        DirectoryPath = Directory.GetCurrentDirectory

        Dim CustomChiller As String


        ' Stays as the file name only when the digit falls outside 1 to 5, in which case the read
        ' below looks for a file of that name.
        CustomChiller = "AvoidNull"

        Select Case ChillerNum
            Case 1
                CustomChiller = cbo_Compressor1.Text
            Case 2
                CustomChiller = cbo_Compressor2.Text
            Case 3
                CustomChiller = cbo_Compressor3.Text
            Case 4
                CustomChiller = cbo_Compressor4.Text
            Case 5
                CustomChiller = cbo_Compressor5.Text

        End Select

        Try

            ' The name is the compressor box text, which the DropDown handler filled from file
            ' names without extension.
            Dim testchiller() As String = File.ReadAllLines(DirectoryPath + "\USERCHILLER\" + CustomChiller + ".TXT")


            Dim linenum As Integer = 1
            Dim teststring() As String

            For Each line As String In testchiller
                ' Field 0 of each row is ignored and values start at index 1; for example, a
                ' second row "x<TAB>350" sets CustomCapacity for this chiller to 350.
                teststring = line.Split(CType(ChrW(9), Char))

                If linenum = 1 Then
                    CustomCompressorType(ChillerNum - 1) = teststring(1)
                End If
                If linenum = 2 Then
                    CustomCapacity(ChillerNum - 1) = CSng(teststring(1))
                End If
                If linenum = 4 Then
                    CustomFLE(ChillerNum - 1) = CSng(teststring(1))

                End If
                If linenum = 7 Then
                    ' The coefficients fill columns 1 to 4 of the row's CustomCoeffs entry; column
                    ' 0 is not written here.
                    CustomCoeffs(ChillerNum - 1, 1) = teststring(1)
                    CustomCoeffs(ChillerNum - 1, 2) = teststring(2)
                    CustomCoeffs(ChillerNum - 1, 3) = teststring(3)
                    CustomCoeffs(ChillerNum - 1, 4) = teststring(4)

                End If
                linenum = linenum + 1
            Next

        Catch
            MsgBox("File Reading Error")
            Exit Sub
        End Try

        Dim cbotest As String
        Dim a As ComboBox
        Dim found() As Control


        ' Each target box is cleared and then given the file's value as both its only item and its
        ' text, so the user cannot pick another value from the list.
        cbotest = "cbo_FLE_YN" & ChillerNum
        found = Me.Controls.Find(cbotest, True)
        a = CType(found(0), ComboBox)
        a.Items.Clear()

        a.Items.Add("Yes")
        a.Text = "Yes"

        cbotest = "cbo_Capacity" & ChillerNum
        found = Me.Controls.Find(cbotest, True)
        a = CType(found(0), ComboBox)
        a.Items.Clear()
        a.Items.Add(CustomCapacity(ChillerNum - 1))
        a.Text = CustomCapacity(ChillerNum - 1)

        cbotest = "cbo_FLE" & ChillerNum
        found = Me.Controls.Find(cbotest, True)
        a = CType(found(0), ComboBox)
        a.Items.Clear()

        a.Items.Add(CustomFLE(ChillerNum - 1))

        a.Text = CustomFLE(ChillerNum - 1)

    End Sub

    ''' <summary>
    ''' Index 12 follows "cbo_Capacity", so cbo_Capacity4 updates slot 3. A non-empty value also
    ''' reveals the row's age box, so age is asked for only once a capacity is set.
    ''' </summary>
    Private Sub cbo_Capacity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Capacity5.SelectedIndexChanged, cbo_Capacity4.SelectedIndexChanged, cbo_Capacity3.SelectedIndexChanged, cbo_Capacity2.SelectedIndexChanged, cbo_Capacity1.SelectedIndexChanged
        Dim a As ComboBox
        Dim ChillerNum As Integer
        ChillerNum = sender.name.Substring(12, 1)
        Capacity(ChillerNum - 1) = sender.Text

        tempcont = "cbo_FLE_YN" & ChillerNum
        found = Me.Controls.Find(tempcont, True)
        a = CType(found(0), ComboBox)

        If sender.text = "" Then
            MsgBox("Please provide the Chiller Cooling Capacity (tons)")
        Else
            Capacity(ChillerNum - 1) = sender.text
            ' SelectedIndex -1 means the text was typed rather than picked from the list;
            ' Capacity_Index is then restored from Old_Capacity_Index instead of following a list
            ' position.
            If sender.selectedindex = -1 Then Capacity_Index(ChillerNum - 1) = Old_Capacity_Index(ChillerNum - 1)

            'enable
            tempcont = "cbo_Age" & ChillerNum
            found = Me.Controls.Find(tempcont, True)
            a = CType(found(0), ComboBox)
            a.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Refills the age list with 0 to 20, 21 entries in all, each time it opens; the lookup by name
    ''' returns the sender itself.
    ''' </summary>
    Private Sub cbo_Age_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Age5.DropDown, cbo_Age4.DropDown, cbo_Age3.DropDown, cbo_Age2.DropDown, cbo_Age1.DropDown
        Dim a As ComboBox
        Dim ChillerNum As Integer
        ChillerNum = sender.name.Substring(7, 1)

        tempcont = "cbo_Age" & ChillerNum
        found = Me.Controls.Find(tempcont, True)
        a = CType(found(0), ComboBox)
        a.Items.Clear()

        For j = 0 To 20
            a.Items.Add(j)
        Next

    End Sub

    Private Sub cbo_Age_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Age5.SelectedIndexChanged, cbo_Age4.SelectedIndexChanged, cbo_Age3.SelectedIndexChanged, cbo_Age2.SelectedIndexChanged, cbo_Age1.SelectedIndexChanged
        Dim ChillerNum As Integer

        ' Index 7 follows "cbo_Age"; a non-empty text is stored as chosen, and an empty one only
        ' prompts.
        ChillerNum = sender.name.Substring(7, 1)

        If sender.text = "" Then
            MsgBox("Please provide the Chiller Age")
        Else
            Age(ChillerNum - 1) = sender.text
        End If

    End Sub

    ''' <summary>
    ''' Picks the capacity list from the yes/no answer, the compressor type and CoolType. Yes shows
    ''' the FLE box and offers evenly stepped sizes, while No hides it and offers fixed size tables.
    ''' Index 10 follows "cbo_FLE_YN".
    ''' </summary>
    Private Sub cbo_FLE_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FLE_YN5.SelectedIndexChanged, cbo_FLE_YN4.SelectedIndexChanged, cbo_FLE_YN3.SelectedIndexChanged, cbo_FLE_YN2.SelectedIndexChanged, cbo_FLE_YN1.SelectedIndexChanged
        Dim a As ComboBox
        Dim ChillerNum As Integer

        ChillerNum = sender.name.Substring(10, 1)
        FLE_YN(ChillerNum - 1) = sender.text

        a = New ComboBox
        If FLE_YN(ChillerNum - 1) = "Yes" Then

            tempcont = "cbo_FLE" & ChillerNum
            found = Me.Controls.Find(tempcont, True)
            found(0).Visible = True

            tempcont = "cbo_Capacity" & ChillerNum
            found = Me.Controls.Find(tempcont, True)
            a = CType(found(0), ComboBox)
            a.Visible = True

            ' A type with no branch here, including a custom file name or an engine type, leaves
            ' the capacity list as it was.
            If Compressor(ChillerNum - 1) = "Centrifugal" Then
                'do a loop to reduce code basically input into the correct combo box the right stuff....
                a.Items.Clear()
                ' j * 50 for j = 1 to 40 gives 50, 100, and so on up to 2000.
                For j = 1 To 40         'SMALLEST TO LARGEST UNIT IN KW
                    a.Items.Add(j * 50) '= SIZE OF CHILLER IN TONS
                Next

            ElseIf Compressor(ChillerNum - 1) = "Reciprocating" Then

                ' When CoolType is neither Water-Cooled nor Air-Cooled, the list is not cleared
                ' and keeps its old items.
                If CoolType = "Water-Cooled" Then
                    a.Items.Clear()
                    For j = 1 To 25         'SMALLEST TO LARGEST UNIT IN KW
                        a.Items.Add(j * 10) '= SIZE OF CHILLER IN TONS
                    Next
                ElseIf CoolType = "Air-Cooled" Then
                    a.Items.Clear()
                    ' 18 steps of 25 give 25 to 450.
                    For j = 1 To 18        'SMALLEST TO LARGEST UNIT IN KW
                        a.Items.Add(j * 25) '= SIZE OF CHILLER IN TONS
                    Next
                End If

            ElseIf Compressor(ChillerNum - 1) = "Helical Rotary" Then

                If CoolType = "Water-Cooled" Then
                    a.Items.Clear()
                    ' 32 steps of 25 give 25 to 800; the air-cooled list below uses 16 steps and
                    ' stops at 400.
                    For j = 1 To 32         'SMALLEST TO LARGEST UNIT IN KW
                        a.Items.Add(j * 25) '= SIZE OF CHILLER IN TONS
                    Next
                ElseIf CoolType = "Air-Cooled" Then
                    a.Items.Clear()
                    For j = 1 To 16        'SMALLEST TO LARGEST UNIT IN KW
                        a.Items.Add(j * 25) '= SIZE OF CHILLER IN TONS
                    Next
                End If

            End If

        ElseIf FLE_YN(ChillerNum - 1) = "No" Then
            'Option 2
            tempcont = "cbo_FLE" & ChillerNum
            ' With No, the FLE box is hidden and the capacity choices come from fixed tables
            ' instead of evenly stepped sizes.
            found = Me.Controls.Find(tempcont, True)
            found(0).Visible = False

            tempcont = "cbo_Capacity" & ChillerNum
            found = Me.Controls.Find(tempcont, True)
            a = CType(found(0), ComboBox)
            a.Visible = True

            If Compressor(ChillerNum - 1) = "Centrifugal" Then
                ' The sizes step by 50 up to 1000, then by 100 up to 2000.
                a.Items.Clear()
                a.Items.Add(200)
                a.Items.Add(250)
                a.Items.Add(300)
                a.Items.Add(350)
                a.Items.Add(400)
                a.Items.Add(450)
                a.Items.Add(500)
                a.Items.Add(550)
                a.Items.Add(600)
                a.Items.Add(650)
                a.Items.Add(700)
                a.Items.Add(750)
                a.Items.Add(800)
                a.Items.Add(850)
                a.Items.Add(900)
                a.Items.Add(950)
                a.Items.Add(1000)
                a.Items.Add(1100)
                a.Items.Add(1200)
                a.Items.Add(1300)
                a.Items.Add(1400)
                a.Items.Add(1500)
                a.Items.Add(1600)
                a.Items.Add(1700)
                a.Items.Add(1800)
                a.Items.Add(1900)
                a.Items.Add(2000)
            ElseIf Compressor(ChillerNum - 1) = "Reciprocating" Then

                If CoolType = "Water-Cooled" Then
                    a.Items.Clear()
                    a.Items.Add(20)
                    a.Items.Add(25)
                    a.Items.Add(30)
                    a.Items.Add(35)
                    a.Items.Add(40)
                    a.Items.Add(45)
                    a.Items.Add(50)
                    a.Items.Add(60)
                    a.Items.Add(70)
                    a.Items.Add(80)
                    a.Items.Add(90)
                    a.Items.Add(100)
                    a.Items.Add(110)
                    a.Items.Add(115)
                    a.Items.Add(120)
                    a.Items.Add(130)
                    a.Items.Add(140)
                    a.Items.Add(150)
                    a.Items.Add(160)
                    a.Items.Add(170)
                    a.Items.Add(175)
                    a.Items.Add(180)
                    a.Items.Add(190)
                    a.Items.Add(200)
                    a.Items.Add(210)
                    a.Items.Add(220)
                    a.Items.Add(230)
                    a.Items.Add(240)
                    a.Items.Add(250)

                ElseIf CoolType = "Air-Cooled" Then
                    a.Items.Clear()
                    a.Items.Add(40)
                    a.Items.Add(50)
                    a.Items.Add(60)
                    a.Items.Add(70)
                    a.Items.Add(80)
                    a.Items.Add(90)
                    a.Items.Add(100)
                    a.Items.Add(110)
                    a.Items.Add(120)
                    a.Items.Add(130)
                    a.Items.Add(140)
                    a.Items.Add(150)
                    a.Items.Add(160)
                    a.Items.Add(170)
                    a.Items.Add(180)
                    a.Items.Add(190)
                    a.Items.Add(200)
                    a.Items.Add(210)
                    a.Items.Add(220)
                    a.Items.Add(230)
                    a.Items.Add(240)
                    a.Items.Add(250)
                    a.Items.Add(275)
                    a.Items.Add(300)
                    a.Items.Add(325)
                    a.Items.Add(350)
                    a.Items.Add(370)
                    a.Items.Add(375)
                    a.Items.Add(400)
                    a.Items.Add(425)
                    a.Items.Add(450)
                End If
            ElseIf Compressor(ChillerNum - 1) = "Helical Rotary" Then

                If CoolType = "Water-Cooled" Then
                    a.Items.Clear()
                    a.Items.Add(70)
                    a.Items.Add(80)
                    a.Items.Add(90)
                    a.Items.Add(100)
                    a.Items.Add(110)
                    a.Items.Add(120)
                    a.Items.Add(125)
                    a.Items.Add(130)
                    a.Items.Add(140)
                    a.Items.Add(150)
                    a.Items.Add(160)
                    a.Items.Add(170)
                    a.Items.Add(180)
                    a.Items.Add(190)
                    a.Items.Add(200)
                    a.Items.Add(250)
                    a.Items.Add(300)
                    a.Items.Add(350)
                    a.Items.Add(400)
                    a.Items.Add(450)
                    a.Items.Add(500)
                    a.Items.Add(550)
                    a.Items.Add(600)
                    a.Items.Add(650)
                    a.Items.Add(700)
                    a.Items.Add(750)
                    a.Items.Add(800)

                ElseIf CoolType = "Air-Cooled" Then
                    a.Items.Clear()
                    a.Items.Add(70)
                    a.Items.Add(80)
                    a.Items.Add(90)
                    a.Items.Add(100)
                    a.Items.Add(110)
                    a.Items.Add(120)
                    a.Items.Add(125)
                    a.Items.Add(130)
                    a.Items.Add(140)
                    a.Items.Add(150)
                    a.Items.Add(155)
                    a.Items.Add(160)
                    a.Items.Add(170)
                    a.Items.Add(180)
                    a.Items.Add(185)
                    a.Items.Add(190)
                    a.Items.Add(200)
                    a.Items.Add(215)
                    a.Items.Add(220)
                    a.Items.Add(230)
                    a.Items.Add(240)
                    a.Items.Add(250)
                    a.Items.Add(270)
                    a.Items.Add(275)
                    a.Items.Add(300)
                    a.Items.Add(325)
                    a.Items.Add(340)
                    a.Items.Add(350)
                    a.Items.Add(370)
                    a.Items.Add(375)
                    a.Items.Add(400)
                End If
            ElseIf Compressor(ChillerNum - 1) = "NG Engine" Or Compressor(ChillerNum - 1) = "NG Engine w/ HR" Then
                a.Items.Clear()
                a.Items.Add(50)
                a.Items.Add(65)
                a.Items.Add(70)
                a.Items.Add(100)
                a.Items.Add(125)
                a.Items.Add(150)
                a.Items.Add(170)
                a.Items.Add(175)
                a.Items.Add(200)
                a.Items.Add(250)
                a.Items.Add(300)
                a.Items.Add(350)
                a.Items.Add(400)
                a.Items.Add(500)
                a.Items.Add(600)
                a.Items.Add(700)
                a.Items.Add(800)
                a.Items.Add(900)
                a.Items.Add(1000)
            End If
        Else
            ' Any answer other than Yes or No, including empty text, only prompts and leaves both
            ' boxes as they were.
            MsgBox("Is the chiller full load efficiency known?")
        End If

    End Sub

    ''' <summary>
    ''' Index 7 follows "cbo_FLE"; despite its name, this handler serves all five rows.
    ''' </summary>
    Private Sub cbo_FLE1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_FLE5.SelectedIndexChanged, cbo_FLE4.SelectedIndexChanged, cbo_FLE3.SelectedIndexChanged, cbo_FLE2.SelectedIndexChanged, cbo_FLE1.SelectedIndexChanged
        Dim ChillerNum As Integer
        ChillerNum = sender.name.Substring(7, 1)
        FLE(ChillerNum - 1) = sender.Text

    End Sub

    Private Sub vsb_FLE_Change(ByVal Chiller As Integer)

    End Sub
End Class
