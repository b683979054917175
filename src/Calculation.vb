''' <summary>
''' The yearly calculation lives in five invisible forms whose Load does the work. Each runs as a
''' fresh instance, in the order their inputs need: the schedule and weather bins and the chiller
''' tables before the chiller calculation, and that before the pumps and the tower.
''' </summary>
Public Module Calculation

    ''' <summary>
    ''' Each run starts as the first: the tower's hourly condenser water of an earlier run is not
    ''' read again, and frm_CallChiller, which pins some capacity indices onto its table rows in
    ''' place, gets the indices the user chose and gives them back afterwards.
    ''' </summary>
    Public Sub RunCalculation()
        Dim ChosenCapacityIndex() As Integer = CType(Capacity_Index.Clone(), Integer())
        CalculateIterateCount = 0
        For Each CalculationStep As Form In New Form() {New frm_CallSchedule, New frm_CallChiller, New frm_Calculate_V21, New frm_CallPump, New frm_CallTower_V21}
            CalculationStep.Show()
            CalculationStep.Close()
        Next
        ChosenCapacityIndex.CopyTo(Capacity_Index, 0)
    End Sub

End Module
