' Stand-in for the Windows console window's size, which Mono's Console cannot set in a terminal
' (NotSupportedException). It only keeps the WindowHeight and WindowWidth it is given; Module1's
' unqualified names bind here first, and everything else still comes from System.Console.
Module ConsoleWindow
    Property WindowHeight As Integer
    Property WindowWidth As Integer
End Module
