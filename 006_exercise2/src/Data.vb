' Three parallel public arrays describe five students; the same index picks one student in each.
Namespace exercise2
Public Module Data

    Public StudentName As String() = {"Anna", "Brian", "Cynthia", "David", "Edward"}
    Public StudentHeight As Integer() = {165, 175, 168, 171, 175}
    Public StudentMale As Boolean() = {False, True, False, True, True}

End Module
End Namespace
