Namespace My

    ''' <summary>
    ''' The program starts on the introduction screen.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CWSAT.frm_Intro
        End Sub

    End Class

End Namespace
