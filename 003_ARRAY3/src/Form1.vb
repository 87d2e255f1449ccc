''' <summary>
''' Each Button1 click asks for five x,y pairs, sums each pair, and appends a header plus one "x + y
''' = c" line per pair to TextBox1.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a As Integer
        Dim x(4) As Integer
        Dim y(4) As Integer
        Dim c(4) As Integer
        TextBox1.Text = TextBox1.Text & "x  +y  =  c  " & vbCrLf
        ' a starts at 0, so the loop fills indices 0 through 4, all five slots of each array.
        While a <= 4
            ' Val reads Cancel, empty or non-numeric input as 0.
            x(a) = Val(InputBox("أدخل قيمة  x"))
            y(a) = Val(InputBox("أدخل قيمة  y"))
            c(a) = x(a) + y(a)
            TextBox1.Text = TextBox1.Text & x(a) & " +" & y(a) & " =" & c(a) & vbCrLf
            a = a + 1

        End While
    End Sub
End Class
