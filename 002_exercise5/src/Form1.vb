''' <summary>
''' On each click, copies the two-dimensional Distances.Distance array into the flat Vector in
''' row-major order and shows it in Label1 as a grid of right-aligned, three-wide numbers.
''' </summary>
Public Class Form1
    Dim Vector(10000) As Integer
    Dim NumberOfColumns, NumberOfRows As Integer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim i, j As Integer
        Dim TableText As String = ""
        NumberOfRows = 1 + Distances.Distance.GetUpperBound(0)
        NumberOfColumns = 1 + Distances.Distance.GetUpperBound(1)

        For i = 0 To NumberOfRows - 1
            For j = 0 To NumberOfColumns - 1
                ' Row-major index, e.g. with 3 columns cell (1,2) lands at 1*3+2 = 5; the table
                ' must fit Vector's 10001 slots.
                Vector(i * NumberOfColumns + j) = Distances.Distance(i, j)
                TableText = TableText & String.Format(" {0,3}", Vector(i * NumberOfColumns + j))
            Next j
            TableText = TableText & vbNewLine
        Next i
        Label1.Text = TableText
    End Sub
End Class
