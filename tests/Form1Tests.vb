' Each test drives Form1 as the application framework creates it, shown and faded in, and
' clicks its buttons or raises the events that it handles.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The subclass exposes the protected OnCreateMainForm hook, so each test gets the Form1 that
    ''' the application framework would build, without starting the application's message loop.
    ''' </summary>
    Private Class App
        Inherits 天下3_交易助手.My.MyApplication

        Function CreatedMainForm() As Form1
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Dispose stops this form's timers and disposes it, so every test must assign it before it
    ''' ends.
    ''' </summary>
    Private f As Form1

    ''' <summary>
    ''' Start shows the form and waits until the central panel is visible, so the calculation tests
    ''' work on the form as it looks after fading in.
    ''' </summary>
    Private Sub Start()
        f = New App().CreatedMainForm()
        f.Show()
        Pump(Function() f.中部.Visible)
    End Sub

    ''' <summary>
    ''' Pump runs queued messages on the test thread so that the form's timers tick. After ten
    ''' seconds it gives up without failing, and the assertion after it reports the problem.
    ''' </summary>
    Private Shared Sub Pump(done As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(10)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub

    Private Shared Sub Raise(field As Control, name As String, e As EventArgs)
        ' Calls a protected On* method of Control through reflection, which raises the event as
        ' user input would and runs Form1's handlers.
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(field, {e})
    End Sub

    Private Function Fields() As TextBox()
        ' Enter and every expected array depend on this order: unit gold, silver and copper, then
        ' quantity, then total gold, silver and copper.
        Return {f.dj, f.dy, f.dt, f.sl, f.zj, f.zy, f.zt}
    End Function

    Private Function Colors() As Color()
        Return Fields().Select(Function(t) t.ForeColor).ToArray()
    End Function

    ''' <summary>
    ''' Fields beyond the texts given keep their current text.
    ''' </summary>
    Private Sub Enter(ParamArray texts As String())
        For i = 0 To texts.Length - 1
            Fields()(i).Text = texts(i)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timers are stopped before disposal so that no tick runs on a disposed form.
        f.居中计时器.Stop()
        f.淡出计时器.Stop()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub StartOpensForm1AndFadesIn()
        f = New App().CreatedMainForm()
        Assert.Equal(0R, f.Opacity)
        f.Show()
        Assert.StartsWith("注意：本程序有1铜的误差", f.shuoming.Text)
        Assert.False(f.标题.Visible)
        Pump(Function() Not f.淡入计时器.Enabled)
        Assert.Equal(1R, f.Opacity)
        Assert.True(f.标题.Visible AndAlso f.中部.Visible AndAlso f.控制按钮.Visible)
    End Sub

    <Fact>
    Public Sub TotalIsUnitPriceTimesQuantity()
        Start()
        f.jszj.PerformClick()
        ' The default unit price is 1 gold, 1 silver and 1 copper, and the quantity is 2, so the
        ' total is 2, 02, 02. The computed fields turn red, and the inputs stay black.
        Assert.Equal({"1", "01", "01", "2", "2", "02", "02"}, Fields().Select(Function(t) t.Text))
        Assert.Equal({Color.Black, Color.Black, Color.Black, Color.Black, Color.Red, Color.Red, Color.Red}, Colors())
        Enter("1", "15", "00", "1")
        f.jszj.PerformClick()
        Assert.Equal({"1", "15", "00"}, {f.zj.Text, f.zy.Text, f.zt.Text})
        ' Empty inputs count as zero, so the total is 0, 00, 00.
        Enter("", "", "", "")
        f.jszj.PerformClick()
        Assert.Equal({"0", "00", "00"}, {f.zj.Text, f.zy.Text, f.zt.Text})
    End Sub

    <Fact>
    Public Sub QuantityIsTotalOverUnitPriceInWholeItems()
        Start()
        ' At 100 copper per silver and 100 silver per gold, 100000 / 10101 is about 9.9, which
        ' becomes 9 whole items.
        Enter("1", "01", "01", "", "10", "00", "00")
        f.jssl.PerformClick()
        Assert.Equal("9", f.sl.Text)
        Assert.Equal({Color.Black, Color.Black, Color.Black, Color.Red, Color.Black, Color.Black, Color.Black}, Colors())
        Enter("1", "01", "01", "", "", "", "")
        f.jssl.PerformClick()
        Assert.Equal("0", f.sl.Text)
    End Sub

    <Fact>
    Public Sub UnitPriceIsTotalOverQuantitySplitIntoGoldSilverCopper()
        Start()
        ' 10101 copper / 2 is 5050.5, shown as 0, 50, 50. The half copper is dropped, which
        ' matches the one-copper note checked on the opening screen.
        Enter("", "", "", "2", "1", "01", "01")
        f.jsdj.PerformClick()
        Assert.Equal({"0", "50", "50"}, {f.dj.Text, f.dy.Text, f.dt.Text})
        Assert.Equal({Color.Red, Color.Red, Color.Red, Color.Black, Color.Black, Color.Black, Color.Black}, Colors())
        Enter("", "", "", "1", "1", "15", "00")
        f.jsdj.PerformClick()
        Assert.Equal({"1", "15", "00"}, {f.dj.Text, f.dy.Text, f.dt.Text})
        ' Empty fields count as 0, as in the other calculations, and don't throw.
        Enter("", "", "", "", "", "", "")
        ' This has no assertion, so the test passes as long as nothing throws.
        f.jsdj.PerformClick()
    End Sub

    <Fact>
    Public Sub FieldsTakeDigitsOnlyAndSilverAndCopperTwoDigits()
        Start()
        For Each field In Fields()
            For Each key In {"7"c, ControlChars.Back, "a"c}
                Dim e As New KeyPressEventArgs(key)
                Raise(field, "OnKeyPress", e)
                ' Digits and backspace go through, and a letter is marked handled, which rejects
                ' it.
                Assert.Equal(key = "a"c, e.Handled)
            Next
        Next
        Assert.Equal({2, 2, 2, 2}, {f.dy.MaxLength, f.dt.MaxLength, f.zy.MaxLength, f.zt.MaxLength})
        Enter("", "5", "", "", "", "7", "")
        ' Losing focus on one field pads all four silver and copper fields to two digits, and an
        ' empty field becomes 00.
        Raise(f.zt, "OnLostFocus", EventArgs.Empty)
        Assert.Equal({"05", "00", "07", "00"}, {f.dy.Text, f.dt.Text, f.zy.Text, f.zt.Text})
    End Sub

    <Fact>
    Public Sub ClearEmptiesAllFields()
        Start()
        f.清零.PerformClick()
        Assert.All(Fields(), Sub(t) Assert.Equal("", t.Text))
    End Sub

    ' Unshown, so that WindowState is what the buttons set: Mono on 64 bits misreads a maximized
    ' window's state from the window manager.
    <Fact>
    Public Sub WindowButtonsSetTheWindowStateAndThePanelsStayCentred()
        f = New App().CreatedMainForm()
        ' Maximize-restore toggles, so the order of these clicks matters.
        For Each click In {(f.最大化还原, FormWindowState.Maximized, "还原"), (f.最大化还原, FormWindowState.Normal, "最大化"), (f.最小化, FormWindowState.Minimized, "最大化")}
            Raise(click.Item1, "OnClick", EventArgs.Empty)
            Assert.Equal((click.Item2, click.Item3), (f.WindowState, f.最大化还原.Text))
        Next
        f.Size = New Size(1200, 800)
        Pump(Function() f.控制按钮.Left = 1200 - f.控制按钮.Width)
        ' Half of 1200 by 800 is 600 by 400, and the check allows one pixel either way.
        Assert.InRange(f.中部.Left + f.中部.Width / 2, 599, 601)
        Assert.InRange(f.中部.Top + f.中部.Height / 2, 399, 401)
        Assert.InRange(f.标题.Left + f.标题.Width / 2, 599, 601)
        Assert.Equal(1200 - f.控制按钮.Width, f.控制按钮.Left)
    End Sub

    <Fact>
    Public Sub ExitAndCloseFadeOutInsteadOfClosing()
        Start()
        ' Close does not close the form. It stays visible and the fade-out timer starts.
        f.Close()
        Assert.True(f.淡出计时器.Enabled AndAlso f.Visible)
        f.淡出计时器.Stop()
        f.tc.PerformClick()
        Assert.True(f.淡出计时器.Enabled AndAlso f.Visible)
        ' The fade is stopped partway, so the opacity lies strictly between fully shown and gone.
        Pump(Function() f.Opacity < 0.9)
        f.淡出计时器.Stop()
        Assert.InRange(f.Opacity, 0.01, 0.9)
    End Sub
End Class
