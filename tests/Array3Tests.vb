Public Class Array3Tests
    <Fact>
    Public Sub ClickListsTheSumsOfTheTypedPairs()
        Using form = Shown(Of ARRAY3.Form1)()
            ClickTyping(form, "Button1", "3", "4", "10", "-2", "7", "8", "100", "200", "0", "5")
            Assert.Equal("x  +y  =  c  " & vbCrLf & "3 +4 =7" & vbCrLf & "10 +-2 =8" & vbCrLf & "7 +8 =15" & vbCrLf &
                         "100 +200 =300" & vbCrLf & "0 +5 =5" & vbCrLf, form.Controls("TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyAnswerFailsTheConversion()
        Using form = Shown(Of ARRAY3.Form1)()
            Assert.Throws(Of InvalidCastException)(Sub() ClickTyping(form, "Button1", "3", ""))
        End Using
    End Sub
End Class
