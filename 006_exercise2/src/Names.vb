' Supplies a shared, alphabetically ordered list of first names in a module-level array that other
' code reads by index.
Namespace exercise2
''' <summary>
''' Module members need no qualifier, so the array is reachable as Names.FirstName or just FirstName
''' wherever the exercise2 namespace is imported.
''' </summary>
Public Module Names
    ''' <summary>
    ''' Entries are zero-based, sorted A to Z and not unique: Paul appears eight times and Gary
    ''' seven, so a uniformly random index returns those names more often than single entries. The
    ''' field is public and writable, so any caller can replace elements or the whole array.
    ''' </summary>
    Public FirstName() As String = _
    {"Alice", "Amanda", "Amy", "Angela", "Ann", "Anna", _
    "Anthony", "Anthony", "Anthony", "Barbara", "Barbara", _
    "Barbara", "Barbara", "Barbara", "Betty", "Brenda", "Brenda", _
    "Brian", "Carol", "Carol", "Carol", "Carolyn", "Carolyn", _
    "Catherine", "Charles", "Cheryl", "Christine", "Christopher", _
    "Cynthia", "Daniel", "David", "David", "David", "David", "David", _
    "David", "Deborah", "Debra", "Diane", "Donald", "Donna", "Doris", _
    "Doris", "Dorothy", "Edward", "Elizabeth", "Eric", "Evelyn", _
    "Frances", "Frank", "Gary", "Gary", "Gary", "Gary", "Gary", "Gary", _
    "Gary", "George", "Gloria", "Heather", "Helen", "Helen", "Helen", _
    "James", "Janet", "Jason", "Jean", "Jeffrey", "Jeffrey", _
    "Jennifer", "Jennifer", "Jessica", "Jessica", "John", "Jose", _
    "Joseph", "Joyce", "Julie", "Karen", "Karen", "Karen", "Karen", _
    "Kathleen", "Kenneth", "Kevin", "Kimberly", "Kimberly", "Larry", _
    "Laura", "Linda", "Lisa", "Margaret", "Maria", "Marie", "Mark", _
    "Mark", "Mark", "Mark", "Martha", "Mary", "Matthew", "Melissa", _
    "Michael", "Michael", "Michelle", "Nancy", "Pamela", "Patricia", _
    "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", _
    "Rebecca", "Richard", "Robert", "Ronald", "Ruth", "Sandra", _
    "Sarah", "Sarah", "Scott", "Sharon", "Shirley", "Stephanie", _
    "Stephanie", "Stephanie", "Steven", "Steven", "Steven", "Steven", _
    "Susan", "Teresa", "Thomas", "Timothy", "Virginia", "Virginia", _
    "William", "William", "William"}
End Module
End Namespace
