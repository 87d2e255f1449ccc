''' <summary>
''' Checks that Button1 lists twelve typed answers in TextBox1, four per row.
''' </summary>
Public Class Array2Tests
    <Fact>
    Public Sub ClickListsTheTypedNamesInThreeRows()
        Using form = Shown(Of ARRAY2.Form1)()
            ClickTyping(form, "Button1", "a1", "a2", "a3", "a4", "b1", Nothing, "b3", "b4", "c1", "c2", "c3", "c4")
            ' The cancelled sixth answer shows as nothing, hence two spaces after b1.
            Assert.Equal("a1 a2 a3 a4 " & vbCrLf & "b1  b3 b4 " & vbCrLf & "c1 c2 c3 c4 " & vbCrLf, form.Controls("TextBox1").Text)
        End Using
    End Sub
End Class
