Imports System.Reflection

' The forms share one UI thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the programs' forms as a user would: shows them, and answers from a Timer the modal dialogs
' that a button's click opens while the click waits for them.
Friend Module Dialogs

    ' Shows a new form of type T, as its program would.
    Friend Function Shown(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Return form
    End Function

    ' Clicks the form's button and hands each new dialog to answer, until the click returns.
    Friend Sub ClickAnswering(form As Form, buttonName As String, answer As Action(Of Form))
        Dim answered As New List(Of Form) From {form}
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not answered.Contains(f))
                    If dialog Is Nothing Then Return
                    answered.Add(dialog)
                    answer(dialog)
                End Sub
            timer.Start()
            DirectCast(form.Controls(buttonName), Button).PerformClick()
        End Using
    End Sub

    ' Clicks the button and returns the texts of the message boxes that it shows, closing each.
    Friend Function MessagesOfClick(form As Form, buttonName As String) As List(Of String)
        Dim messages As New List(Of String)
        ClickAnswering(form, buttonName,
            Sub(box)
                Dim field = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                messages.Add(CStr(field.GetValue(box)))
                box.Close()
            End Sub)
        Return messages
    End Function

    ' Clicks the button and types the answers into its input boxes in turn, pressing OK; Nothing presses Cancel.
    Friend Sub ClickTyping(form As Form, buttonName As String, ParamArray answers As String())
        Dim queue As New Queue(Of String)(answers)
        ClickAnswering(form, buttonName,
            Sub(box)
                Dim answer = queue.Dequeue()
                Dim controls = box.Controls.Cast(Of Control)()
                If answer IsNot Nothing Then controls.OfType(Of TextBox)().Single().Text = answer
                controls.OfType(Of Button)().Single(Function(b) b.Text = If(answer Is Nothing, "Cancel", "OK")).PerformClick()
            End Sub)
        Assert.Empty(queue)
    End Sub
End Module
