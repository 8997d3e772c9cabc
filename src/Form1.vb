''' <summary>
''' Converts between a quantity, a unit price and a total, each price held as three text fields
''' whose digits are joined into one copper count, with 100 copper to the middle unit and 10000 to
''' the top unit. Each calculate button works out one value from the other two, shows it in red and
''' turns the other fields black. Filtering keystrokes and padding fields to two digits when they
''' lose focus keep the joined digits lined up. Timers fade the form in at start, fade it out on
''' closing and keep the panels centred.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Only digits and backspace get through, and a MaxLength of 2 on the four lower-unit fields
    ''' keeps each to two digits, so joining the fields never shifts a digit into the wrong unit.
    ''' </summary>
    Private Sub 文本框_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dj.KeyPress, dt.KeyPress, dy.KeyPress, zj.KeyPress, zt.KeyPress, zy.KeyPress, sl.KeyPress

        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Then
            '如果输入的是数字或退格时,不做任何处理
            e.Handled = False
        Else '否则就不处理,算无效输入
            e.Handled = True
        End If
        '进行最大长度的控制
        zy.MaxLength = 2
        zt.MaxLength = 2
        dy.MaxLength = 2
        dt.MaxLength = 2
    End Sub

    ''' <summary>
    ''' Multiplies quantity by unit price in copper, then splits the product back into three fields;
    ''' for example, sl 3 with a price of 1, 05, 20 gives Val("10520") = 10520, times 3 is 31560, so
    ''' zj 3, zy 15, zt 60.
    ''' </summary>
    Private Sub jszj_Click(sender As Object, e As EventArgs) Handles jszj.Click
        '总铜=总数量*单价
        Dim zongTong As String = Val(sl.Text) * Val(dj.Text & dy.Text & dt.Text)
        '总价
        zj.Text = Int(zongTong / 10000)
        ' Silver is the whole hundreds of copper, modulo 100. For example, 12345 copper gives 123
        ' hundreds, so silver is 23.
        zy.Text = Format(Int(zongTong / 100) Mod 100, "00")
        ' Copper is the copper count modulo 100. For example, 12345 copper gives 45.
        zt.Text = Format(zongTong Mod 100, "00")
        '更改颜色
        Me.zj.ForeColor = Color.Red
        Me.zy.ForeColor = Color.Red
        Me.zt.ForeColor = Color.Red
        Me.sl.ForeColor = Color.Black
        Me.dj.ForeColor = Color.Black
        Me.dy.ForeColor = Color.Black
        Me.dt.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Application.Exit raises FormClosing, so the fade-out still runs here.
    ''' </summary>
    Private Sub tc_Click(sender As Object, e As EventArgs) Handles tc.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Divides total copper by unit price and truncates; with the figures above, 31560 / 10520
    ''' gives sl 3.
    ''' </summary>
    Private Sub jssl_Click(sender As Object, e As EventArgs) Handles jssl.Click
        '数量=总铜/单价
        sl.Text = Int(Val(zj.Text & zy.Text & zt.Text) / Val(dj.Text & dy.Text & dt.Text))
        zj.ForeColor = Color.Black
        zy.ForeColor = Color.Black
        zt.ForeColor = Color.Black
        sl.ForeColor = Color.Red
        dj.ForeColor = Color.Black
        dy.ForeColor = Color.Black
        dt.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The button's own caption records the current state and flips with each click.
    ''' </summary>
    Private Sub 最大化还原_Click(sender As Object, e As EventArgs) Handles 最大化还原.Click
        If 最大化还原.Text = "最大化" Then
            Me.WindowState = FormWindowState.Maximized
            最大化还原.Text = "还原"
        Else
            Me.WindowState = FormWindowState.Normal
            最大化还原.Text = "最大化"
        End If
    End Sub

    Private Sub 最小化_Click(sender As Object, e As EventArgs) Handles 最小化.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Repositions on every tick, so 中部 stays centred, 标题 stays centred across the width and 控制按钮
    ''' stays at the right edge after a resize.
    ''' </summary>
    Private Sub 居中计时器_Elapsed(sender As Object, e As Timers.ElapsedEventArgs) Handles 居中计时器.Elapsed
        '设置主体位置
        中部.Top = Me.Height / 2 - 中部.Height / 2
        中部.Left = Me.Width / 2 - 中部.Width / 2
        标题.Left = Me.Width / 2 - 标题.Width / 2
        控制按钮.Left = Me.Width - 控制按钮.Width
    End Sub

    ''' <summary>
    ''' Pads every lower-unit field to two digits, so empty becomes "00" and "5" becomes "05";
    ''' without this, 1, 5, 20 would join to 1520 instead of 10520.
    ''' </summary>
    Private Sub 银铜文本框_LostFocus(sender As Object, e As EventArgs) Handles zt.LostFocus, dt.LostFocus, dy.LostFocus, zy.LostFocus
        dy.Text = Format(Val(dy.Text), "00")
        dt.Text = Format(Val(dt.Text), "00")
        zy.Text = Format(Val(zy.Text), "00")
        zt.Text = Format(Val(zt.Text), "00")
    End Sub

    ''' <summary>
    ''' Empties every field; the calculations read empty text as 0 through Val.
    ''' </summary>
    Private Sub 清零_Click(sender As Object, e As EventArgs) Handles 清零.Click
        dj.Text = ""
        dy.Text = ""
        dt.Text = ""
        sl.Text = ""
        zj.Text = ""
        zy.Text = ""
        zt.Text = ""
    End Sub


    ''' <summary>
    ''' Divides total copper by quantity and splits the per-item copper the same way as the total:
    ''' 31560 / 3 = 10520 gives dj 1, dy 05, dt 20.
    ''' </summary>
    Private Sub jsdj_Click(sender As Object, e As EventArgs) Handles jsdj.Click
        '计算单价
        Dim zongTong As String = Val(zj.Text & zy.Text & zt.Text)
        '单价=总价/数量
        dj.Text = Int(zongTong / Val(sl.Text) / 10000)
        dy.Text = Format(Int(zongTong / Val(sl.Text) / 100) Mod 100, "00")
        dt.Text = Format(Int(zongTong / Val(sl.Text)) Mod 100, "00")
        zj.ForeColor = Color.Black
        zy.ForeColor = Color.Black
        zt.ForeColor = Color.Black
        sl.ForeColor = Color.Black
        dj.ForeColor = Color.Red
        dy.ForeColor = Color.Red
        dt.ForeColor = Color.Red
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled so that 淡出计时器 can fade the form out first.
        e.Cancel = True
        淡出计时器.Enabled = True
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        shuoming.Text = "注意：本程序有1铜的误差，初学vb.net也没人教都自学的。写的不好，请见谅！" & vbCrLf & "如有建议请联系游戏角色ID:示例玩家（示例服）或邮箱player@mail.example。"
    End Sub

    ''' <summary>
    ''' Raises opacity by 0.03 per tick and shows the panels only once it reaches 1; the next tick
    ''' then stops this timer.
    ''' </summary>
    Private Sub 淡入计时器_Tick(sender As Object, e As EventArgs) Handles 淡入计时器.Tick
        If Me.Opacity < 1 Then
            Me.Opacity += 0.03
            If Me.Opacity = 1 Then
                标题.Visible = True
                中部.Visible = True
                控制按钮.Visible = True
            End If
        Else
            淡入计时器.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Lowers opacity by 0.03 per tick; once it reaches zero, End ends the program outright instead
    ''' of going through the cancelled close again.
    ''' </summary>
    Private Sub 淡出计时器_Elapsed(sender As Object, e As Timers.ElapsedEventArgs) Handles 淡出计时器.Elapsed
        If Me.Opacity = 0 Then
            End
        Else
            Me.Opacity -= 0.03
        End If
    End Sub
End Class
