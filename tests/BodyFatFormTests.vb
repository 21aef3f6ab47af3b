''' <summary>
''' Tests the body-fat dialog by filling in waist and hip, clicking calculate under CloseDialogs,
''' and checking the result label and the number of modal windows it closed.
''' </summary>
Public Class BodyFatFormTests
    Private Function Calculate(ByVal waist As String, ByVal hip As String, ByRef messages As Integer) As String
        Dim dialog As New BodyFatCalculator.BodyFatForm
        dialog.Show()
        dialog.TextBox_Waist.Text = waist
        dialog.TextBox_Hip.Text = hip
        ' Each message box the click raises is closed by the timer, and the count comes back
        ' through messages.
        messages = CloseDialogs(Sub() dialog.Button_Calculate.PerformClick()).Count
        Dim result = dialog.Label_Result.Text
        dialog.Close()
        Return result
    End Function

    <Fact>
    Sub Calculate_ShowsWaistToHipRatio()
        Dim messages As Integer
        Assert.Equal("0.80", Calculate("80", "100", messages))
        Assert.Equal(0, messages)
    End Sub

    <Fact>
    Sub Calculate_EmptyHip_ShowsMessageAndNoResult()
        Dim messages As Integer
        ' The test expects an empty hip to produce one message and no result text.
        Assert.Equal("", Calculate("80", "", messages))
        Assert.Equal(1, messages)
    End Sub
End Class
