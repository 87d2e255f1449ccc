''' <summary>
''' Checks that Button1 lists five typed number pairs with their sums under a header in TextBox1.
''' </summary>
Public Class Array3Tests
    <Fact>
    Public Sub ClickListsTheSumsOfTheTypedPairs()
        Using form = Shown(Of ARRAY3.Form1)()
            ' Ten answers make five pairs, and 10 with -2 gives 8, so negatives add as typed.
            ClickTyping(form, "Button1", "3", "4", "10", "-2", "7", "8", "100", "200", "0", "5")
            Assert.Equal("x  +y  =  c  " & vbCrLf & "3 +4 =7" & vbCrLf & "10 +-2 =8" & vbCrLf & "7 +8 =15" & vbCrLf &
                         "100 +200 =300" & vbCrLf & "0 +5 =5" & vbCrLf, form.Controls("TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelledEmptyOrNonNumericAnswersCountAsZero()
        Using form = Shown(Of ARRAY3.Form1)()
            ' Cancel, then empty text, then abc each count as 0, giving the rows 3 +0 =3 and 0 +0
            ' =0.
            ClickTyping(form, "Button1", "3", Nothing, "", "abc", "1", "1", "1", "1", "1", "1")
            Assert.Equal("x  +y  =  c  " & vbCrLf & "3 +0 =3" & vbCrLf & "0 +0 =0" & vbCrLf & "1 +1 =2" & vbCrLf &
                         "1 +1 =2" & vbCrLf & "1 +1 =2" & vbCrLf, form.Controls("TextBox1").Text)
        End Using
    End Sub
End Class
