' A pop-up keypad form that attaches to a host text box held in _display and edits its text.
' SetUpForm must run after _display is assigned: it hooks focus, host activation, host close and
' host menu events, and starts a 500 ms timer. When the text box gets focus and _canShow allows,
' the pad is positioned and shown. Reactivating the host hides the pad and clears _canShow, which
' the timer sets again every third tick. Key buttons append digits or other characters to
' _display, or delete its last character.
Namespace Calculator
Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()
        PrepareForm(Me)

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

#End Region

    Public _display As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Gate for showing the pad: SetUpForm and the timer set it, and activating or closing the host
    ''' clears it.
    ''' </summary>
    Dim _canShow As Boolean = False
    Dim _timer As System.Windows.Forms.Timer = New System.Windows.Forms.Timer()
    Dim _tickCount As Integer
    ''' <summary>
    ''' True only while the pad is visible through a focus event, so OnHostActivated acts only on a
    ''' pad that OnDisplayGotFocus showed.
    ''' </summary>
    Dim _isShown As Boolean = False

#Region " 窗体原始事件 "
    ''' <summary>
    ''' Precondition: _display must be set and its top-level control must be a Form, or the casts
    ''' throw.
    ''' </summary>
    Public Sub SetUpForm()
        Dim mi As System.Windows.Forms.MenuItem
        _canShow = True
        AddHandler _display.GotFocus, AddressOf OnDisplayGotFocus
        AddHandler CType(_display.TopLevelControl, System.Windows.Forms.Form).Activated, AddressOf OnHostActivated
        AddHandler CType(_display.TopLevelControl, System.Windows.Forms.Form).Closed, AddressOf OnHostClosed
        ' If the host has no menu or the lookup throws, the exception is swallowed and no menu
        ' handlers are attached.
        Try '查找下拉菜单事件
            For Each mi In CType(_display.TopLevelControl, System.Windows.Forms.Form).Menu.MenuItems
                AddHandler mi.Click, AddressOf OnMenuItemClick
            Next
        Catch ex As Exception
        End Try
        _timer.Interval = 500
        _timer.Enabled = True
        AddHandler _timer.Tick, AddressOf OnTimerTick
    End Sub

    ''' <summary>
    ''' With a 500 ms interval, ticks 1 and 2 do nothing and tick 3 (about 1.5 s) sets _canShow and
    ''' restarts the count.
    ''' </summary>
    Private Sub OnTimerTick(ByVal sender As Object, ByVal e As System.EventArgs)
        _tickCount += 1
        If _tickCount > 2 Then
            _canShow = True
            _tickCount = 0
        End If
    End Sub

    Private Sub SetPosition()
        Dim ctl As System.Windows.Forms.Control
        Dim offsetLeft, offsetTop As Integer
        offsetTop = 0
        offsetLeft = 0
        ctl = _display.Parent
        ' Adds up Top and Left of each container between the text box and the first ancestor whose
        ' base type name matches the decoded text, turning the text box position into an offset
        ' from that ancestor.
        Do While ctl.GetType().BaseType.Name <> TextHelpers.DecodeBase64Text("RgBvAHIAbQA=")
            offsetTop += ctl.Top
            offsetLeft += ctl.Left
            ctl = ctl.Parent
        Loop
        ' Text boxes with Top of 130 or more get the pad above them, others below. For example,
        ' Top 200, pad Height 150, offsetTop 10 and no scroll give 200-150+26+10 = 86, while Top
        ' 50 and Height 20 give 50+20+26+10 = 106. AutoScrollPosition.Y is negative when scrolled,
        ' so subtracting it moves the pad down by the scroll amount.
        If _display.Top >= 130 Then
            Me.Top = _display.Top - Me.Height + 26 + offsetTop - CType(_display.TopLevelControl, System.Windows.Forms.Form).AutoScrollPosition.Y
        Else
            Me.Top = _display.Top + _display.Height + 26 + offsetTop - CType(_display.TopLevelControl, System.Windows.Forms.Form).AutoScrollPosition.Y
        End If
        Me.Left = _display.Left + offsetLeft
    End Sub

    Private Sub OnDisplayGotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        '显示按钮
        If Not _canShow Then Return
        _isShown = True
        SetPosition()
        Me.Show()
    End Sub


    Private Sub OnHostActivated(ByVal sender As Object, ByVal e As System.EventArgs)
        '隐藏按钮
        If Not _isShown Then Return
        ' Clearing _canShow means a GotFocus that arrives before the timer's next third tick is
        ' ignored, so the pad stays hidden for up to 1.5 s.
        Me.Hide()
        _canShow = False
        _isShown = False
    End Sub


    Private Sub OnMenuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    Private Sub OnHostClosed(ByVal sender As Object, ByVal e As System.EventArgs)
        _canShow = False
        _isShown = False
        Me.Hide()
        _canShow = False
        _isShown = False
    End Sub
#End Region

#Region " 计算器功能 "
    Private Sub OnKeyClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button0.Click, ButtonBack.Click, ButtonClear.Click, ButtonDot.Click, ButtonEsc.Click
        '计算器
        Dim ch As String
        If _display Is Nothing Then Return
        ch = CType(sender, System.Windows.Forms.Button).Name.Replace(TextHelpers.DecodeBase64Text(""), "")
        If IsNumeric(ch) Then
            _display.Text &= ch
        ElseIf ch = TextHelpers.DecodeBase64Text("RABvAHQA") Then
            _display.Text &= TextHelpers.DecodeBase64Text("LgA=")
        ElseIf ch = TextHelpers.DecodeBase64Text("QgBhAGMAawA=") Then
            ' This guard keeps Remove from getting index -1 on empty text, which would throw.
            If _display.Text.Length > 0 Then
                _display.Text = _display.Text.Remove(_display.Text.Length - 1, 1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' ButtonClear also raises OnKeyClick, so both handlers run for it, and this one does the
    ''' clearing.
    ''' </summary>
    Private Sub OnClearClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        '清空键
        If _display IsNot Nothing Then
            _display.Text = ""
        End If


    End Sub

    Private Sub OnEscClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEsc.Click
        '隐藏
        Me.Hide()
    End Sub
#End Region

End Class
End Namespace
