''' <summary>
''' The yearly calculation lives in five invisible forms whose Load does the work. Each runs as a
''' fresh instance, in the order their inputs need: the schedule and weather bins and the chiller
''' tables before the chiller calculation, and that before the pumps and the tower.
''' </summary>
Public Module Calculation

    Public Sub RunCalculation()
        For Each CalculationStep As Form In New Form() {New frm_CallSchedule, New frm_CallChiller, New frm_Calculate_V21, New frm_CallPump, New frm_CallTower_V21}
            CalculationStep.Show()
            CalculationStep.Close()
        Next
    End Sub

End Module
