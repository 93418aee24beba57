' Fills the console with yellow spaces, paints a blue rectangle over part of it, then waits for
' Enter.
Imports System.Console
Module Module1

    Sub Main()
        Title = "Rectangle"
        WindowHeight = 30
        WindowWidth = 30
        BackgroundColor = ConsoleColor.Yellow
        For x As Integer = 0 To 30
            For y As Integer = 0 To 30
                CursorLeft = x
                CursorTop = y
                Write(" ")
            Next
        Next
        ' Only columns 7–25 and rows 5–25 are repainted, so yellow remains as a border.
        BackgroundColor = ConsoleColor.Blue
        For x As Integer = 7 To 25
            For y As Integer = 5 To 25
                CursorLeft = x
                CursorTop = y
                Write(" ")
            Next
        Next
        ' Keeps the window open until Enter is pressed.
        ReadLine()
    End Sub

End Module
