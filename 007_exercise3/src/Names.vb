''' <summary>
''' Holds one module-level list of first names that other code reads directly through the module
''' name, with no methods or setup step required.
''' </summary>
Public Module Names

    ''' <summary>
    ''' The names are in alphabetical order and many repeat, so a uniform pick by index favours
    ''' repeated names; for example, "Paul" appears eight times and "Alice" once, so Paul comes up
    ''' eight times as often. The field is neither ReadOnly nor a constant, so any caller can
    ''' replace entries or the whole array.
    ''' </summary>
    Public FirstName() As String = {"Alice", "Amanda", "Amy", "Angela", "Ann", "Anna", "Anthony", "Anthony", "Anthony", "Barbara", "Barbara", "Barbara", "Barbara", "Barbara", "Betty", "Brenda", "Brenda", "Brian", "Carol", "Carol", "Carol", "Carolyn", "Carolyn", "Catherine", "Charles", "Cheryl", "Christine", "Christopher", "Cynthia", "Daniel", "David", "David", "David", "David", "David", "David", "Deborah", "Debra", "Diane", "Donald", "Donna", "Doris", "Doris", "Dorothy", "Edward", "Elizabeth", "Eric", "Evelyn", "Frances", "Frank", "Gary", "Gary", "Gary", "Gary", "Gary", "Gary", "Gary", "George", "Gloria", "Heather", "Helen", "Helen", "Helen", "James", "Janet", "Jason", "Jean", "Jeffrey", "Jeffrey", "Jennifer", "Jennifer", "Jessica", "Jessica", "John", "Jose", "Joseph", "Joyce", "Julie", "Karen", "Karen", "Karen", "Karen", "Kathleen", "Kenneth", "Kevin", "Kimberly", "Kimberly", "Larry", "Laura", "Linda", "Lisa", "Margaret", "Maria", "Marie", "Mark", "Mark", "Mark", "Mark", "Martha", "Mary", "Matthew", "Melissa", "Michael", "Michael", "Michelle", "Nancy", "Pamela", "Patricia", "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", "Rebecca", "Richard", "Robert", "Ronald", "Ruth", "Sandra", "Sarah", "Sarah", "Scott", "Sharon", "Shirley", "Stephanie", "Stephanie", "Stephanie", "Steven", "Steven", "Steven", "Steven", "Susan", "Teresa", "Thomas", "Timothy", "Virginia", "Virginia", "William", "William", "William"}

End Module
