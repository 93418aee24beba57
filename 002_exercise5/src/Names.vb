''' <summary>
''' Holds one application-wide array of first names, listed in alphabetical order with some names
''' repeated so that equal entries sit next to each other.
''' </summary>
Public Module Names
    ''' <summary>
    ''' Repeats change how often each name occurs among the slots: "Paul" fills eight, "Gary" seven
    ''' and "David" six, while most names fill one, so any index-based pick lands on those names
    ''' more often. The field is Public and not ReadOnly, so any code can reassign it or overwrite
    ''' elements, which may break the sorted, grouped order.
    ''' </summary>
    Public FirstName() As String = {"Alice", "Amanda", "Amy", _
            "Angela", "Ann", "Anna", "Anthony", "Anthony", "Anthony", _
            "Barbara", "Barbara", "Barbara", "Barbara", "Barbara", "Betty", _
            "Brenda", "Brenda", "Brian", "Carol", "Carol", "Carol", "Carolyn", "Carolyn", _
            "Catherine", "Charles", "Cheryl", "Christine", "Christopher", "Cynthia", _
            "Daniel", "David", "David", "David", "David", "David", "David", _
            "Deborah", "Debra", "Diane", "Donald", "Donna", "Doris", "Doris", _
            "Dorothy", "Edward", "Elizabeth", "Eric", "Evelyn", "Frances", "Frank", _
            "Gary", "Gary", "Gary", "Gary", "Gary", "Gary", "Gary", _
            "George", "Gloria", "Heather", "Helen", "Helen", "Helen", "James", "Janet", _
            "Jason", "Jean", "Jeffrey", "Jeffrey", "Jennifer", "Jennifer", "Jessica", "Jessica", _
            "John", "Jose", "Joseph", "Joyce", "Julie", "Karen", "Karen", "Karen", "Karen", _
            "Kathleen", "Kenneth", "Kevin", "Kimberly", "Kimberly", "Larry", "Laura", _
            "Linda", "Lisa", "Margaret", "Maria", "Marie", "Mark", "Mark", "Mark", "Mark", _
            "Martha", "Mary", "Matthew", "Melissa", "Michael", "Michael", "Michelle", _
            "Nancy", "Pamela", "Patricia", "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", "Paul", _
            "Rebecca", "Richard", "Robert", "Ronald", "Ruth", "Sandra", _
            "Sarah", "Sarah", "Scott", "Sharon", "Shirley", _
            "Stephanie", "Stephanie", "Stephanie", "Steven", "Steven", "Steven", "Steven", "Susan", _
            "Teresa", "Thomas", "Timothy", "Virginia", "Virginia", "William", "William", "William"}


End Module
