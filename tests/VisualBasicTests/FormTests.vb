''' <summary>
''' Opens exercise 5's form, clicks Button1 and checks Label1's text: 39 lines of 39 right-aligned
''' four-character fields, then an empty piece left by the trailing newline, with fixed leading
''' values.
''' </summary>
Public Class FormTests
    <Fact>
    Sub Exercise5TransformShowsTheDistanceTable()
        Using form As New exercise5.Form1()
            form.Show()
            CType(form.Controls("Button1"), Button).PerformClick()
            Dim lines = form.Controls("Label1").Text.Split({vbNewLine}, StringSplitOptions.None)
            Assert.Equal(40, lines.Length)
            Assert.Equal("", lines(39))
            Assert.All(lines.Take(39), Sub(line) Assert.Matches("^( [ \d]{2}\d){39}$", line))
            Assert.StartsWith("   0 195 325", lines(0))
            Assert.StartsWith("  93", lines(38))
        End Using
    End Sub
End Class
