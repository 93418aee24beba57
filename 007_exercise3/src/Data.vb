''' <summary>
''' Holds five students as parallel public arrays, where one index selects the same student's name,
''' height and whether they are male.
''' </summary>
Public Module Data
    Public StudentName() As String = {"Anna", "Brian", "Cynthia", "David", "Edward"}
    Public StudentHeight() As Integer = {165, 175, 168, 171, 175}
    Public StudentMale() As Boolean = {false, true, false, true, true}
End Module
