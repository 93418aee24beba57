' Reads a first name, echoes it back, then reads single keys until Q or q ends the program; Option
' Compare Text makes this file's string comparisons case-insensitive.
Option Compare Text

Module Module1

    Dim FirstName As String

    Dim PressedKey As ConsoleKeyInfo

    Sub Main()
        Console.Clear()

        Console.Write("First name: ")
        FirstName = Console.ReadLine

        Console.Write("Your first name: ")
        Console.WriteLine(FirstName)

        Console.WriteLine("Press Q or q to exit...")

        Do
            ' ReadKey waits for one key and also echoes it to the console.
            PressedKey = Console.ReadKey

            '   just exit loop if the entered key is "q" or "Q"
            If PressedKey.KeyChar = "q" Or PressedKey.KeyChar = "Q" Then
                Exit Do
            End If
        Loop

    End Sub

End Module
