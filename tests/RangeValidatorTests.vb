''' <summary>
''' Tests ValidateRange on empty, non-numeric, out-of-range and in-range input, expecting exactly
''' one closed message box when it returns False and none when True.
''' </summary>
Public Class RangeValidatorTests
    <Theory>
    <InlineData("", False, False)>
    <InlineData("abc", False, False)>
    <InlineData("10", False, False)>
    <InlineData("250", False, False)>
    <InlineData("50", False, True)>
    <InlineData("50", True, True)>
    <InlineData("40000", True, False)>
    Sub ValidateRange_AcceptsOnlyNumbersInRange(ByVal text As String, ByVal wholeNumber As Boolean, ByVal expected As Boolean)
        Dim result As Boolean
        ' The fifth argument turns on whole-number checking; "x" stands in for the label text the
        ' form passes.
        Dim messages = CloseDialogs(Sub() result = App.Validation.RangeValidator.ValidateRange("x", text, 30, 200, wholeNumber))
        Assert.Equal(expected, result)
        Assert.Equal(If(expected, 0, 1), messages.Count)
    End Sub

    <Fact>
    Sub ValidateRange_AcceptsWholeNumbersInRangeAbove32767()
        Dim result As Boolean
        ' 40000 lies above 32767, the largest Short value, and inside the 30 to 50000 range, so it
        ' must pass with no message.
        Dim messages = CloseDialogs(Sub() result = App.Validation.RangeValidator.ValidateRange("x", "40000", 30, 50000, True))
        Assert.True(result)
        Assert.Empty(messages)
    End Sub
End Class
