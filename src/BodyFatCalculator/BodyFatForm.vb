Namespace BodyFatCalculator
''' <summary>
''' Computes a waist-to-hip ratio on the calculate click, stopping at the first entry that fails its
''' 30 to 200 range check.
''' </summary>
Public Class BodyFatForm

    Private Sub Button_Calculate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Calculate.Click
        '腰围、臀围各自检查范围，通过后显示腰臀比
        If Not App.Validation.RangeValidator.ValidateRange(Label_Waist.Text, TextBox_Waist.Text, 30, 200) Then Return
        If Not App.Validation.RangeValidator.ValidateRange(Label_Hip.Text, TextBox_Hip.Text, 30, 200) Then Return
        ' Waist 80 and hip 100 give 0.8, shown as "0.80" by the two-decimal format; a failed check
        ' returns first and leaves the label unchanged.
        Label_Result.Text = (CDec(TextBox_Waist.Text) / CDec(TextBox_Hip.Text)).ToString("0.00")
    End Sub
End Class
End Namespace
