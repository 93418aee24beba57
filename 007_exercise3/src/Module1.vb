''' <summary>
''' Prompts for a first name, echoes it back, then waits for Enter before the console closes.
''' </summary>
Module Module1
    Private FirstName As String
    Sub Main()
        Console.Write("First name: ")
        FirstName = Console.ReadLine()
        Console.Write("Your first name: ")
        Console.WriteLine(FirstName)
        Console.WriteLine("Press Enter to exit...")
        Console.ReadLine()
    End Sub

End Module
