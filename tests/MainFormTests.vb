''' <summary>
''' Checks the main window's menu: Exit must dispose the window, and Start must open exactly one
''' modal dialog, a BodyFatForm.
''' </summary>
Public Class MainFormTests
    <Fact>
    Sub Exit_ClosesTheMainWindow()
        Dim main As New Forms.MainForm
        main.Show()
        main.MenuItem_Exit.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Sub Start_OpensTheBodyFatDialog()
        Dim main As New Forms.MainForm
        main.Show()
        ' The modal dialog would block here, so CloseDialogs closes it.
        Dim shown = CloseDialogs(Sub() main.MenuItem_Start.PerformClick())
        main.Close()
        Assert.IsType(Of BodyFatCalculator.BodyFatForm)(Assert.Single(shown))
    End Sub
End Class
