''' <summary>
''' A button click shows the sum of the first five odd numbers in the text box.
''' </summary>
Public Class Form1
    Public Function odd() As Integer
        Dim i, sum As Integer
        For i = 0 To 4
            ' Adds 1, 3, 5, 7 and 9 to sum, which starts at zero, giving 25.
            sum = sum + 2 * i + 1
        Next
        Return sum
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = odd()
    End Sub


End Class
