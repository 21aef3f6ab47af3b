Namespace BodyFatCalculator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BodyFatForm
    Inherits System.Windows.Forms.Form

    'BodyFatForm overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label_Waist As System.Windows.Forms.Label
    Friend WithEvents TextBox_Waist As System.Windows.Forms.TextBox
    Friend WithEvents Label_Hip As System.Windows.Forms.Label
    Friend WithEvents TextBox_Hip As System.Windows.Forms.TextBox
    Friend WithEvents Button_Calculate As System.Windows.Forms.Button
    Friend WithEvents Label_Result As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_Waist = New System.Windows.Forms.Label
        Me.TextBox_Waist = New System.Windows.Forms.TextBox
        Me.Label_Hip = New System.Windows.Forms.Label
        Me.TextBox_Hip = New System.Windows.Forms.TextBox
        Me.Button_Calculate = New System.Windows.Forms.Button
        Me.Label_Result = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label_Waist
        '
        Me.Label_Waist.Location = New System.Drawing.Point(10, 20)
        Me.Label_Waist.Size = New System.Drawing.Size(80, 20)
        Me.Label_Waist.Text = "腰围(cm)"
        '
        'TextBox_Waist
        '
        Me.TextBox_Waist.Location = New System.Drawing.Point(100, 18)
        Me.TextBox_Waist.Size = New System.Drawing.Size(120, 21)
        Me.TextBox_Waist.TabIndex = 0
        '
        'Label_Hip
        '
        Me.Label_Hip.Location = New System.Drawing.Point(10, 56)
        Me.Label_Hip.Size = New System.Drawing.Size(80, 20)
        Me.Label_Hip.Text = "臀围(cm)"
        '
        'TextBox_Hip
        '
        Me.TextBox_Hip.Location = New System.Drawing.Point(100, 54)
        Me.TextBox_Hip.Size = New System.Drawing.Size(120, 21)
        Me.TextBox_Hip.TabIndex = 1
        '
        'Button_Calculate
        '
        Me.Button_Calculate.Location = New System.Drawing.Point(100, 92)
        Me.Button_Calculate.Size = New System.Drawing.Size(120, 24)
        Me.Button_Calculate.TabIndex = 2
        Me.Button_Calculate.Text = "计算"
        '
        'Label_Result
        '
        Me.Label_Result.Location = New System.Drawing.Point(100, 130)
        Me.Label_Result.Size = New System.Drawing.Size(120, 20)
        '
        'BodyFatForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label_Waist)
        Me.Controls.Add(Me.TextBox_Waist)
        Me.Controls.Add(Me.Label_Hip)
        Me.Controls.Add(Me.TextBox_Hip)
        Me.Controls.Add(Me.Button_Calculate)
        Me.Controls.Add(Me.Label_Result)
        Me.MinimizeBox = False
        Me.Text = "腰臀比"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
