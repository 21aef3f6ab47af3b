<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Dialogs
    ' Runs the action; a timer closes each modal form (dialog or message box) it opens, and the list tells which.
    Function CloseDialogs(ByVal action As Action) As List(Of Form)
        Dim closed As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not closed.Contains(f)).ToList()
                                       closed.Add(dialog)
                                       dialog.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return closed
    End Function
End Module
