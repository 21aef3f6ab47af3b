Namespace Calculator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class CalculatorForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents ButtonDot As System.Windows.Forms.Button
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ButtonEsc As System.Windows.Forms.Button

    '注意: 可以使用 Windows 窗体设计器修改此过程。  
    '不要用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button0 = New System.Windows.Forms.Button()
        Me.ButtonDot = New System.Windows.Forms.Button()
        Me.ButtonBack = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.ButtonEsc = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Window
        Me.Button1.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(2, 2)
        Me.Button1.Name = TextHelpers.DecodeBase64Text("")
        Me.Button1.Size = New System.Drawing.Size(23, 21)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = TextHelpers.DecodeBase64Text("MQA=")
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Window
        Me.Button2.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(26, 2)
        Me.Button2.Name = TextHelpers.DecodeBase64Text("")
        Me.Button2.Size = New System.Drawing.Size(23, 21)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = TextHelpers.DecodeBase64Text("MgA=")
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Window
        Me.Button3.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(50, 2)
        Me.Button3.Name = TextHelpers.DecodeBase64Text("")
        Me.Button3.Size = New System.Drawing.Size(23, 21)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = TextHelpers.DecodeBase64Text("MwA=")
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Window
        Me.Button4.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.Location = New System.Drawing.Point(2, 24)
        Me.Button4.Name = TextHelpers.DecodeBase64Text("")
        Me.Button4.Size = New System.Drawing.Size(23, 21)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = TextHelpers.DecodeBase64Text("NAA=")
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Window
        Me.Button5.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.Location = New System.Drawing.Point(26, 24)
        Me.Button5.Name = TextHelpers.DecodeBase64Text("")
        Me.Button5.Size = New System.Drawing.Size(23, 21)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = TextHelpers.DecodeBase64Text("NQA=")
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Window
        Me.Button6.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.Location = New System.Drawing.Point(50, 24)
        Me.Button6.Name = TextHelpers.DecodeBase64Text("")
        Me.Button6.Size = New System.Drawing.Size(23, 21)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = TextHelpers.DecodeBase64Text("NgA=")
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Window
        Me.Button7.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.Location = New System.Drawing.Point(2, 46)
        Me.Button7.Name = TextHelpers.DecodeBase64Text("")
        Me.Button7.Size = New System.Drawing.Size(23, 21)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = TextHelpers.DecodeBase64Text("NwA=")
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Window
        Me.Button8.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button8.Location = New System.Drawing.Point(26, 46)
        Me.Button8.Name = TextHelpers.DecodeBase64Text("")
        Me.Button8.Size = New System.Drawing.Size(23, 21)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = TextHelpers.DecodeBase64Text("OAA=")
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Window
        Me.Button9.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button9.Location = New System.Drawing.Point(50, 46)
        Me.Button9.Name = TextHelpers.DecodeBase64Text("")
        Me.Button9.Size = New System.Drawing.Size(23, 21)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = TextHelpers.DecodeBase64Text("OQA=")
        '
        'Button0
        '
        Me.Button0.BackColor = System.Drawing.SystemColors.Window
        Me.Button0.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button0.Location = New System.Drawing.Point(2, 68)
        Me.Button0.Name = TextHelpers.DecodeBase64Text("")
        Me.Button0.Size = New System.Drawing.Size(23, 21)
        Me.Button0.TabIndex = 0
        Me.Button0.Text = TextHelpers.DecodeBase64Text("MAA=")
        '
        'ButtonDot
        '
        Me.ButtonDot.BackColor = System.Drawing.SystemColors.Window
        Me.ButtonDot.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonDot.Location = New System.Drawing.Point(26, 68)
        Me.ButtonDot.Name = TextHelpers.DecodeBase64Text("")
        Me.ButtonDot.Size = New System.Drawing.Size(23, 21)
        Me.ButtonDot.TabIndex = 0
        Me.ButtonDot.Text = TextHelpers.DecodeBase64Text("LgA=")
        '
        'ButtonBack
        '
        Me.ButtonBack.BackColor = System.Drawing.SystemColors.Window
        Me.ButtonBack.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonBack.Location = New System.Drawing.Point(50, 68)
        Me.ButtonBack.Name = TextHelpers.DecodeBase64Text("")
        Me.ButtonBack.Size = New System.Drawing.Size(23, 21)
        Me.ButtonBack.TabIndex = 0
        Me.ButtonBack.Text = TextHelpers.DecodeBase64Text("PAAtAA==")
        '
        'ButtonClear
        '
        Me.ButtonClear.BackColor = System.Drawing.SystemColors.Window
        Me.ButtonClear.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonClear.Location = New System.Drawing.Point(2, 90)
        Me.ButtonClear.Name = TextHelpers.DecodeBase64Text("")
        Me.ButtonClear.Size = New System.Drawing.Size(23, 21)
        Me.ButtonClear.TabIndex = 0
        Me.ButtonClear.Text = TextHelpers.DecodeBase64Text("QwA=")
        '
        'ButtonEsc
        '
        Me.ButtonEsc.BackColor = System.Drawing.SystemColors.Window
        Me.ButtonEsc.Font = New System.Drawing.Font(TextHelpers.DecodeBase64Text(""), 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEsc.Location = New System.Drawing.Point(26, 90)
        Me.ButtonEsc.Name = TextHelpers.DecodeBase64Text("")
        Me.ButtonEsc.Size = New System.Drawing.Size(47, 21)
        Me.ButtonEsc.TabIndex = 0
        Me.ButtonEsc.Text = TextHelpers.DecodeBase64Text("RQBzAGMA")
        '
        'CalculatorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(76, 114)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.ButtonDot)
        Me.Controls.Add(Me.ButtonEsc)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.Button0)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimizeBox = False
        Me.Name = TextHelpers.DecodeBase64Text("")
        Me.Text = TextHelpers.DecodeBase64Text("cGVXWy6V2HY=")
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
