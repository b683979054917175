Imports System.Reflection

''' <summary>
''' Runs each test in a fresh working folder that holds the program's data folders, and answers
''' the program's message boxes so that a test never waits on one. Each answered message is kept
''' in Messages.
''' </summary>
Public MustInherit Class Screens

    Protected Messages As New List(Of String)
    Protected Answer As DialogResult = DialogResult.OK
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

    ''' <summary>Types into a box and leaves it, as the screens check entries when focus leaves.</summary>
    Protected Shared Sub Enter(Box As Control, Entry As String)
        Box.Text = Entry
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {EventArgs.Empty})
    End Sub

End Class
