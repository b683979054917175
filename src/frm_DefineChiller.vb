''' <summary>
''' Lets the user describe a chiller by its kW/ton at 100, 75, 50 and 25 percent load, fit a cubic
''' of relative power against load fraction, chart the inputs, and save, list or delete the results
''' as tab-delimited text files in a USERCHILLER folder under the current directory. The form load
''' sets the load fractions in x, the graph button fills the shared fields (kW/ton, percent power,
''' coeff and capacity), and save writes those fields. Saving therefore uses the numbers from the
''' last successful graph, not whatever is currently typed in the boxes.
''' </summary>
Public Class frm_DefineChiller
    ''' <summary>
    ''' The arrays are used from index 1 to 4 only, so index 0 is never read.
    ''' </summary>
    Dim a(4, 4) As Single
    Dim factor As Single
    Dim i As Integer
    Dim j As Integer
    Dim k As Integer
    Dim n As Integer
    Dim y(4) As Single
    Dim sum As Single
    ''' <summary>
    ''' After solving, coeff(1) to coeff(4) hold the X^3, X^2, X and constant terms.
    ''' </summary>
    Dim coeff(5) As Single
    Dim x(4) As Single


    Dim PercentPower100 As Single
    Dim PercentPower75 As Single
    Dim PercentPower50 As Single
    Dim PercentPower25 As Single
    Dim PercentPower() As Single
    Dim kWPerTon100 As Single
    Dim kWPerTon75 As Single
    Dim kWPerTon50 As Single
    Dim kWPerTon25 As Single
    Dim CustomCapacity As Single

    Dim filename As String

    Private Sub frm_DefineChiller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Chillerlist()

        ' The elimination and back-substitution loops in the graph handler read n, so they depend
        ' on this Load step having run.
        n = 4 'equal to the nunber of data values

        'define % load as 1, 0.75, 0.5and 0.25
        x(1) = 1
        ' Each x(i) pairs with y(i) in the graph handler, running from full load down to quarter
        ' load.
        x(2) = 0.75
        x(3) = 0.5
        x(4) = 0.25


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_DefineChiller.Click
        'Solving for %Power using solve by hand interpolation in Gaussian Elimination form

        Try
            ' A box that fails to parse stops the handler, but fields parsed before it have
            ' already been overwritten.
            kWPerTon100 = Single.Parse(txt_kWPerTon100.Text)
            kWPerTon75 = Single.Parse(txt_kWPerTon75.Text)
            kWPerTon50 = Single.Parse(txt_kWPerTon50.Text)
            kWPerTon25 = Single.Parse(txt_kWPerTon25.Text)
            CustomCapacity = Single.Parse(txt_CustomCapacity.Text)
        Catch ex As Exception
            MsgBox("Please enter all numeric values")
            Exit Sub
        End Try


        ' Power is kW/ton times the load fraction, relative to full-load kW/ton, so full load is
        ' always 1; e.g. 0.6 at 100% and 0.5 at 50% give 0.5*0.5/0.6 = 0.4167.
        PercentPower100 = (kWPerTon100 * 1) / kWPerTon100
        PercentPower75 = (kWPerTon75 * 0.75) / kWPerTon100
        PercentPower50 = (kWPerTon50 * 0.5) / kWPerTon100
        PercentPower25 = (kWPerTon25 * 0.25) / kWPerTon100

        y(1) = PercentPower100
        y(2) = PercentPower75
        y(3) = PercentPower50
        y(4) = PercentPower25

        ' Builds the Vandermonde matrix with row i = x^3, x^2, x, 1; for x = 0.5 that is 0.125,
        ' 0.25, 0.5, 1.
        For i = 1 To 4

            For j = 1 To 4
                a(i, j) = x(i) ^ (4 - j)
            Next

        Next

        ' Forward elimination with no row swaps, so each pivot a(k,k) must be nonzero. Entries
        ' below the diagonal are never set to zero, because back substitution reads only the upper
        ' triangle.
        For k = 1 To n - 1
            For i = k + 1 To n
                factor = a(i, k) / a(k, k)
                For j = k + 1 To n
                    a(i, j) = a(i, j) - factor * a(k, j)
                Next
                ' The right-hand side is reduced in step with the matrix, so y stops holding
                ' percent power here; save writes the PercentPower fields instead.
                y(i) = y(i) - factor * y(k)
            Next
        Next

        ' Back substitution starts from the last row, which gives the constant term first and then
        ' works upward.
        coeff(n) = y(n) / a(n, n)
        For i = n - 1 To 1 Step -1
            sum = y(i)
            For j = i + 1 To n
                sum = sum - a(i, j) * coeff(j)
            Next
            coeff(i) = sum / a(i, i)
        Next

        'Show Graph
        txt_Equation.Text = coeff(1) & "*(X^3) + " & coeff(2) & "*(X^2) + " & coeff(3) & "*(X) + " & coeff(4)
        ' The chart shows the raw kW/ton entries at percent load, not the fitted curve. Clearing
        ' first stops repeated clicks from stacking points.
        With PowerChart
            PowerChart.Series(0).Points.Clear()
            PowerChart.Series(0).Points.AddXY(25, kWPerTon25)
            PowerChart.Series(0).Points.AddXY(50, kWPerTon50)
            PowerChart.Series(0).Points.AddXY(75, kWPerTon75)
            PowerChart.Series(0).Points.AddXY(100, kWPerTon100)
        End With

    End Sub

    Private Sub cmd_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Save.Click
        'Get the selected Compressor Type
        If cbo_CompressorType.Text = "" Then
            MsgBox("Please Select Compressor Type")
            Exit Sub
        ElseIf txt_Equation.Text = "" Then
            MsgBox("Please Graph Chiller Performance")
            Exit Sub
        End If

        Dim equation As String
        equation = txt_Equation.Text
        'Find path so it can write the file to the correct location
        Dim Curpath As String
        ' Files go under the process's current directory. If the USERCHILLER folder is missing,
        ' the writer throws and the catch reports a write error.
        Curpath = System.IO.Directory.GetCurrentDirectory()

        If txt_ChillerName.Text = "" Then
            MsgBox("Please Name the Chiller File")
            Exit Sub
        End If

        ' The match is exact and case-sensitive, so other spellings of these names pass.
        If txt_ChillerName.Text = "Centrifugal" Or txt_ChillerName.Text = "Reciprocating" Or txt_ChillerName.Text = "Helical Rotary" Then
            MsgBox("File Name can not be ""Centrifugal"" or ""Reciprocating"" or ""Helical Rotary""")
            Exit Sub
        End If

        Try
            filename = txt_ChillerName.Text

            ' An existing file with the same name is overwritten.
            Using sw As IO.StreamWriter = New IO.StreamWriter(Curpath & "\USERCHILLER\" & filename & ".txt")

                ' Writes seven tab-separated lines. Numbers are turned into text with the current
                ' culture's formatting, and percent power is scaled to 0 to 100.
                sw.WriteLine("Compressor" & vbTab & cbo_CompressorType.Text)
                sw.WriteLine("Capacity" & vbTab & CustomCapacity)
                sw.WriteLine("%Load" & vbTab & "100%" & vbTab & "75%" & vbTab & "50%" & vbTab & "25%")
                sw.WriteLine("kW/Ton" & vbTab & kWPerTon100 & vbTab & kWPerTon75 & vbTab & kWPerTon50 & vbTab & kWPerTon25)
                sw.WriteLine("%Power" & vbTab & PercentPower100 * 100 & vbTab & PercentPower75 * 100 & vbTab & PercentPower50 * 100 & vbTab & PercentPower25 * 100)
                sw.WriteLine("Info" & vbTab & "X^3" & vbTab & "X^2" & vbTab & "X^1" & vbTab & "B")
                sw.WriteLine("Coeff." & vbTab & coeff(1) & vbTab & coeff(2) & vbTab & coeff(3) & vbTab & coeff(4))

            End Using

            Chillerlist()
            MsgBox("Chiller Added to Database")
        Catch
            MsgBox("Error in Writing File")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the *.txt files in USERCHILLER, showing each name without its
    ''' extension. The list stays empty when the folder does not exist.
    ''' </summary>
    Private Sub Chillerlist()
        lst_Chillers.Items.Clear()

        'Listing Files from the directory
        Dim directoryPath As String
        Dim dirInfo As IO.DirectoryInfo
        Dim files() As IO.FileInfo
        Dim file As IO.FileInfo
        Dim s1 As String
        Dim s2 As String
        Dim Curpath As String


        Curpath = System.IO.Directory.GetCurrentDirectory()
        directoryPath = Curpath & "\USERCHILLER\"
        dirInfo = New IO.DirectoryInfo(directoryPath)
        If Not dirInfo.Exists Then
            Exit Sub
        End If
        'assign full name to files
        files = dirInfo.GetFiles("*.txt") ' Only *.txt filter.

        For Each file In files
            s1 = Curpath & "\USERCHILLER\" & file.Name
            s2 = IO.Path.GetFileNameWithoutExtension(s1)
            lst_Chillers.Items.Add(s2)
        Next
    End Sub

    Private Sub cmd_DeleteChiller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_DeleteChiller.Click

        If lst_Chillers.SelectedIndex = -1 Then
            MsgBox("Please select Chiller to delete from database")
            Exit Sub
        End If

        ExitYN = MsgBox("Are you sure you want to delete the chiller " & lst_Chillers.SelectedItem & " ?", MsgBoxStyle.YesNo)

        Try
            If ExitYN = vbYes Then
                Dim dirpath As String
                Dim Curpath As String
                Curpath = System.IO.Directory.GetCurrentDirectory()

                ' Adds back the .txt extension that Chillerlist stripped, so the path points at
                ' the listed file.
                dirpath = Curpath & "\USERCHILLER\" & lst_Chillers.SelectedItem & ".txt"
                IO.File.Delete(dirpath)
                Chillerlist()
                MsgBox("File Deleted")
            End If
        Catch
            MsgBox("Unable to delete the file, Please make sure it's not open in another Program")
        End Try
    End Sub

    Private Sub cmd_Input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Input.Click
        ' Disposing this form discards all of its fields, so any unsaved fit is lost.
        frm_Input.Show()
        Me.Hide()
        Me.Dispose()
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        'Show help screen
        frm_HelpDefineChillers.Visible = True
    End Sub
End Class
