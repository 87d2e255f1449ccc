''' <summary>
''' Each button sorts the shared array ascending in place, then shows its largest or smallest value.
''' </summary>
Public Class Form1
    Dim myarray As Integer() = New Integer() {50, 200, 100, 300, 1, 6, 80, 70}

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Array.Sort(myarray)
        ' Upper bound is index 7, which holds 300 after sorting.
        MsgBox(myarray(myarray.GetUpperBound(0)))
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Array.Sort(myarray)
        MsgBox(myarray(myarray.GetLowerBound(0)))
    End Sub
End Class
