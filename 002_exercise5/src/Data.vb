''' <summary>
''' Parallel arrays of five students; one index gives the same student in each.
''' </summary>
Public Module Data

    Public StudentName As String() = {"Anna", "Brian", "Cynthia", "David", "Edward"}
    Public StudentHeight As Integer() = {165, 175, 168, 171, 175}
    Public StudentMale As Boolean() = {False, True, False, True, True}

End Module
