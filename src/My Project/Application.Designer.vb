Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Forms.MainForm
        End Sub
    End Class
End Namespace
