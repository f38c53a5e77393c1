'Test helper: runs a test's window work on one new thread (the default form instances of My.Forms
'belong to the thread that makes them, so each test gets new ones), and answers the modal
'InputBox and MsgBox dialogs that the program opens, as shared/NOTES.md describes.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module UI

    'The program's default form instances, as clsFunctions uses them on this thread.
    Function Forms() As Global.LorraRel.My.MyProject.MyForms
        Return Global.LorraRel.My.MyProject.Forms
    End Function

    'Runs body on a new STA thread, then closes every window it left open.
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                        Application.OpenForms(i).Close()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    'Answers the next dialogs in turn: an answer goes into the dialog's TextBox (an InputBox),
    'then its OK button is clicked. The title of each dialog answered is added to the returned list.
    Function Answer(ParamArray answers As String()) As List(Of String)
        Dim titles As New List(Of String)
        Dim queue As New Queue(Of String)(answers)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                If dialog.GetType().Assembly Is GetType(Global.LorraRel.frmMain).Assembly Then Exit Sub
                If queue.Count = 1 Then timer.Stop()
                Dim text As String = queue.Dequeue()
                Dim ok As Button = Nothing
                For Each c As Control In All(dialog)
                    If TypeOf c Is TextBox Then c.Text = text
                    If TypeOf c Is Button AndAlso c.Text = "OK" Then ok = c
                Next
                titles.Add(dialog.Text)
                ok.PerformClick()
            End Sub
        timer.Start()
        Return titles
    End Function

    Private Function All(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(All(c))
        Next
        Return found
    End Function

End Module
