Imports Calculator

Namespace App.Validation
    Public Class RangeValidator
        Shared Sub BindTextBox(ByVal TBOX As TextBox, Optional ByVal chzfcomment As String = "")
            Dim mycontrol As CalculatorForm
            mycontrol = New CalculatorForm()
            mycontrol.Height = 114
            If chzfcomment = "" Then

            Else
                mycontrol.Text = chzfcomment
            End If
            mycontrol._display = TBOX
            mycontrol.SetUpForm()
        End Sub

        Shared Function ValidateRange(ByVal TBoxName As String, ByVal TBoxText As String, ByVal MinNumber As Decimal, ByVal MaxNumber As Decimal, Optional ByVal IsDecimal As Boolean = False) As Boolean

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
                MyValue = CDec(TBoxText.Trim())
                If IsDecimal = True Then
                    If MyValue.ToString().IndexOf(TextHelpers.DecodeBase64Text("LgA=")) <> -1 Then
                        MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text("k49lUQ1O/YAFUytUD1xwZSEA"), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                    Try
                        Dim MyValueInteger As Int64
                        MyValueInteger = Convert.ToInt64(MyValue)
                        If MyValueInteger < MinNumber Or MyValueInteger > MaxNumber Then
                            MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text("") & CStr(Int(MinNumber)) & TextHelpers.DecodeBase64Text("MFI=") & CStr(Int(MaxNumber)), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                            Return False
                        End If
                    Catch ex As Exception
                        MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text(""), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                        Return False
                    End Try
                Else
                    If MyValue < MinNumber Or MyValue > MaxNumber Then
                        MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text("") & CStr(MinNumber) & TextHelpers.DecodeBase64Text("MFI=") & CStr(MaxNumber), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(TextHelpers.DecodeBase64Text("94vobA9hOgA=") & TBoxName & TextHelpers.DecodeBase64Text(""), TextHelpers.DecodeBase64Text("0GM6eQ=="), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Return False
            End Try

            Return True

        End Function
    End Class
End Namespace
