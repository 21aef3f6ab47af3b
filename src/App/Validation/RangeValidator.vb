' Checks a text box's input against an inclusive numeric range and can also open a calculator
' keypad form tied to a text box. Checks run in a fixed order: blank input, then non-numeric
' input, then conversion to Decimal, then (in integer mode) a fractional-part check and Int64
' conversion, then the range check. The first failed check shows one message box and returns
' False. Each message joins decoded text with the field name.
Imports Calculator

Namespace App.Validation
    Public Class RangeValidator
        ''' <summary>
        ''' Each call creates a new keypad form. The caption is applied only when one is given, so
        ''' an empty caption leaves the form's own title. The target text box is assigned before
        ''' SetUpForm is called.
        ''' </summary>
        Shared Sub BindTextBox(ByVal TBOX As TextBox, Optional ByVal caption As String = "")
            Dim keypad As CalculatorForm
            keypad = New CalculatorForm()
            keypad.Height = 114
            If caption = "" Then

            Else
                keypad.Text = caption
            End If
            keypad._display = TBOX
            keypad.SetUpForm()
        End Sub

        Shared Function ValidateRange(ByVal TBoxName As String, ByVal TBoxText As String, ByVal MinNumber As Decimal, ByVal MaxNumber As Decimal, Optional ByVal IsInteger As Boolean = False) As Boolean

            ' Input that is only whitespace counts as blank. Every check works on the trimmed
            ' text, so " 5 " is accepted as 5.
            If TBoxText.Trim() = "" Then
                MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text("DU79gDpOenohAA=="), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Return False
            End If

            If Not IsNumeric(TBoxText.Trim()) Then
                MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text("PGgPX5OPZVEZle+LIQA="), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Return False
            End If

            Try
                Dim MyValue As Decimal
                ' IsNumeric has already passed, but CDec can still throw, for example on a value
                ' beyond Decimal's range. The outer Catch handles that case.
                MyValue = CDec(TBoxText.Trim())
                If IsInteger = True Then
                    ' In integer mode, the Decimal's string form is searched for the decoded
                    ' marker text, and any match rejects the input.
                    If MyValue.ToString().IndexOf(TextHelpers.DecodeBase64Text("LgA=")) <> -1 Then
                        MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text("k49lUQ1O/YAFUytUD1xwZSEA"), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                    Try
                        Dim MyValueInteger As Int64
                        ' Convert.ToInt64 throws when the value is outside Int64 range, and the
                        ' inner Catch handles it. The bounds are inclusive: with a range of 1 to
                        ' 10, "10" passes and "11" fails.
                        MyValueInteger = Convert.ToInt64(MyValue)
                        If MyValueInteger < MinNumber Or MyValueInteger > MaxNumber Then
                            ' Int floors the bounds for display only, so a MaxNumber of 2.7 is
                            ' shown as 2.
                            MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text("") & CStr(Int(MinNumber)) & TextHelpers.DecodeBase64Text("MFI=") & CStr(Int(MaxNumber)), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                            Return False
                        End If
                    Catch ex As Exception
                        MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text(""), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                        Return False
                    End Try
                Else
                    ' Decimal mode compares the exact value inclusively: with a range of 0 to 1.5,
                    ' "1.5" passes and "1.51" fails.
                    If MyValue < MinNumber Or MyValue > MaxNumber Then
                        MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text("") & CStr(MinNumber) & TextHelpers.DecodeBase64Text("MFI=") & CStr(MaxNumber), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text(""), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Return False
            End Try

            ' Reached only when every check above has passed and no message was shown.
            Return True

        End Function
    End Class
End Namespace
