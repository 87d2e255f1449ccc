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
End Module
