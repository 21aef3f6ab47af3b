Namespace Forms
Public Class MainForm

    Private Sub MenuItem_Start_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Start.Click
        Dim M As New BodyFatCalculator.BodyFatForm
        M.ShowDialog()
        M.Dispose()
    End Sub

    Private Sub MenuItem_Exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Exit.Click
        Me.Close()
    End Sub
End Class
End Namespace
