<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Dialogs

    ' Clicks the button while a timer answers each modal window that it opens (the folder dialog,
    ' a notice) with its accept button, as a user clicking OK would. Returns their titles.
    Function ClickAnswering(button As Button) As List(Of String)
        Dim titles As New List(Of String)
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick,
            Sub()
                For Each shown As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If shown.Modal AndAlso shown.AcceptButton IsNot Nothing Then
                        titles.Add(shown.Text)
                        shown.AcceptButton.PerformClick()
                    End If
                Next
            End Sub
        answer.Start()
        button.PerformClick()
        answer.Stop()
        Return titles
    End Function

    ' A shown main window. It is never closed: its Disposed handler ends the whole process.
    Function ShownFINAVB() As alreZo.FINAVB
        Dim main As New alreZo.FINAVB()
        main.Show()
        Return main
    End Function
End Module
