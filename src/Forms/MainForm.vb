' Main window whose menu opens the body-fat form modally or closes the window.
Namespace Forms
Public Class MainForm

    Private Sub MenuItem_Start_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Start.Click
        Dim dialog As New BodyFatCalculator.BodyFatForm
        dialog.ShowDialog()
        ' A form shown with ShowDialog is not disposed on close, so it is released here.
        dialog.Dispose()
    End Sub

    Private Sub MenuItem_Exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Exit.Click
        Me.Close()
    End Sub
End Class
End Namespace
