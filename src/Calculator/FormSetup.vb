Namespace Calculator
    ''' <summary>
    ''' Prepares a form for display by switching its start position to manual.
    ''' </summary>
    Module FormSetup
        '弹出窗体由 SetPosition 自行定位，需要手动位置
        Sub PrepareForm(ByVal form As System.Windows.Forms.Form)
            form.StartPosition = FormStartPosition.Manual
        End Sub
    End Module
End Namespace
