''' <summary>
''' Checks that Button1 puts 25, the sum of 1, 3, 5, 7 and 9, in TextBox1.
''' </summary>
Public Class Function2Tests
    <Fact>
    Public Sub ClickShowsTheSumOfTheFirstFiveOddNumbers()
        Using form = Shown(Of function2.Form1)()
            DirectCast(form.Controls("Button1"), Button).PerformClick()
            Assert.Equal("25", form.Controls("TextBox1").Text)
        End Using
    End Sub
End Class
