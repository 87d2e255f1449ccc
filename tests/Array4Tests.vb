''' <summary>
''' Checks that two buttons each show a single message: the largest and the smallest number.
''' </summary>
Public Class Array4Tests
    <Fact>
    Public Sub FirstButtonShowsTheLargestNumber()
        Using form = Shown(Of ARRAY_4.Form1)()
            ' Any extra message box would fail this equality.
            Assert.Equal({"300"}, MessagesOfClick(form, "Button6"))
        End Using
    End Sub

    <Fact>
    Public Sub SecondButtonShowsTheSmallestNumber()
        Using form = Shown(Of ARRAY_4.Form1)()
            Assert.Equal({"1"}, MessagesOfClick(form, "Button7"))
        End Using
    End Sub
End Class
