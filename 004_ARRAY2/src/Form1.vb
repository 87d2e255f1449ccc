Imports System.Windows.Forms
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'وضح فيما يلي كيفية خزن الاسم واللقب والوظيفة للثلاثة موظفين في الادارة-----

        Dim A(3, 4) As String
        Dim I, J As Integer
        ' Array bounds are upper limits, so row and column 0 stay unused.
        For I = 1 To 3
            For J = 1 To 4
                ' Cancel yields an empty string.
                A(I, J) = InputBox("ادخل الاسم")
                TextBox1.Text = TextBox1.Text & A(I, J) & " "
            Next
            TextBox1.Text = TextBox1.Text & vbCrLf
        Next
    End Sub

End Class
