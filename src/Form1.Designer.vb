<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.dj = New System.Windows.Forms.TextBox()
        Me.dt = New System.Windows.Forms.TextBox()
        Me.dy = New System.Windows.Forms.TextBox()
        Me.zj = New System.Windows.Forms.TextBox()
        Me.zt = New System.Windows.Forms.TextBox()
        Me.zy = New System.Windows.Forms.TextBox()
        Me.sl = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.jsdj = New System.Windows.Forms.Button()
        Me.jssl = New System.Windows.Forms.Button()
        Me.tc = New System.Windows.Forms.Button()
        Me.jszj = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.最小化 = New System.Windows.Forms.Button()
        Me.最大化还原 = New System.Windows.Forms.Button()
        Me.居中计时器 = New System.Timers.Timer()
        Me.中部 = New System.Windows.Forms.Panel()
        Me.shuoming = New System.Windows.Forms.Label()
        Me.清零 = New System.Windows.Forms.Button()
        Me.控制按钮 = New System.Windows.Forms.Panel()
        Me.标题 = New System.Windows.Forms.Label()
        Me.淡入计时器 = New System.Windows.Forms.Timer(Me.components)
        Me.淡出计时器 = New System.Timers.Timer()
        CType(Me.居中计时器, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.中部.SuspendLayout()
        Me.控制按钮.SuspendLayout()
        CType(Me.淡出计时器, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dj
        '
        Me.dj.BackColor = System.Drawing.Color.Yellow
        Me.dj.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.dj.Location = New System.Drawing.Point(93, 78)
        Me.dj.Name = "dj"
        Me.dj.Size = New System.Drawing.Size(100, 26)
        Me.dj.TabIndex = 0
        Me.dj.Text = "1"
        Me.dj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dt
        '
        Me.dt.BackColor = System.Drawing.Color.Chocolate
        Me.dt.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.dt.Location = New System.Drawing.Point(253, 78)
        Me.dt.Name = "dt"
        Me.dt.Size = New System.Drawing.Size(48, 26)
        Me.dt.TabIndex = 0
        Me.dt.Text = "01"
        Me.dt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dy
        '
        Me.dy.BackColor = System.Drawing.Color.Cornsilk
        Me.dy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.dy.Location = New System.Drawing.Point(199, 78)
        Me.dy.Name = "dy"
        Me.dy.Size = New System.Drawing.Size(48, 26)
        Me.dy.TabIndex = 0
        Me.dy.Text = "01"
        Me.dy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zj
        '
        Me.zj.BackColor = System.Drawing.Color.Yellow
        Me.zj.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zj.Location = New System.Drawing.Point(478, 78)
        Me.zj.Name = "zj"
        Me.zj.Size = New System.Drawing.Size(100, 26)
        Me.zj.TabIndex = 0
        Me.zj.Text = "1"
        Me.zj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zt
        '
        Me.zt.BackColor = System.Drawing.Color.Chocolate
        Me.zt.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zt.Location = New System.Drawing.Point(638, 78)
        Me.zt.Name = "zt"
        Me.zt.Size = New System.Drawing.Size(48, 26)
        Me.zt.TabIndex = 0
        Me.zt.Text = "01"
        Me.zt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zy
        '
        Me.zy.BackColor = System.Drawing.Color.Cornsilk
        Me.zy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zy.Location = New System.Drawing.Point(584, 78)
        Me.zy.Name = "zy"
        Me.zy.Size = New System.Drawing.Size(48, 26)
        Me.zy.TabIndex = 0
        Me.zy.Text = "01"
        Me.zy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sl
        '
        Me.sl.BackColor = System.Drawing.Color.Yellow
        Me.sl.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sl.Location = New System.Drawing.Point(340, 78)
        Me.sl.Name = "sl"
        Me.sl.Size = New System.Drawing.Size(100, 26)
        Me.sl.TabIndex = 0
        Me.sl.Text = "2"
        Me.sl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("华文新魏", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(148, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "单价"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("华文新魏", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(362, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "数量"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("华文新魏", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(576, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 21)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "总价"
        '
        'jsdj
        '
        Me.jsdj.Location = New System.Drawing.Point(82, 117)
        Me.jsdj.Name = "jsdj"
        Me.jsdj.Size = New System.Drawing.Size(96, 65)
        Me.jsdj.TabIndex = 2
        Me.jsdj.Text = "计算单价"
        Me.jsdj.UseVisualStyleBackColor = True
        '
        'jssl
        '
        Me.jssl.Location = New System.Drawing.Point(255, 117)
        Me.jssl.Name = "jssl"
        Me.jssl.Size = New System.Drawing.Size(96, 65)
        Me.jssl.TabIndex = 2
        Me.jssl.Text = "计算数量"
        Me.jssl.UseVisualStyleBackColor = True
        '
        'tc
        '
        Me.tc.Location = New System.Drawing.Point(129, 5)
        Me.tc.Name = "tc"
        Me.tc.Size = New System.Drawing.Size(57, 28)
        Me.tc.TabIndex = 2
        Me.tc.Text = "退出"
        Me.tc.UseVisualStyleBackColor = True
        '
        'jszj
        '
        Me.jszj.Location = New System.Drawing.Point(428, 117)
        Me.jszj.Name = "jszj"
        Me.jszj.Size = New System.Drawing.Size(96, 65)
        Me.jszj.TabIndex = 2
        Me.jszj.Text = "计算总价"
        Me.jszj.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(703, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "金"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(705, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "银"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Chocolate
        Me.Label6.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(703, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "铜"
        '
        '最小化
        '
        Me.最小化.Location = New System.Drawing.Point(3, 5)
        Me.最小化.Name = "最小化"
        Me.最小化.Size = New System.Drawing.Size(57, 28)
        Me.最小化.TabIndex = 4
        Me.最小化.Text = "最小化"
        Me.最小化.UseVisualStyleBackColor = True
        '
        '最大化还原
        '
        Me.最大化还原.Location = New System.Drawing.Point(66, 5)
        Me.最大化还原.Name = "最大化还原"
        Me.最大化还原.Size = New System.Drawing.Size(57, 28)
        Me.最大化还原.TabIndex = 4
        Me.最大化还原.Text = "最大化"
        Me.最大化还原.UseVisualStyleBackColor = True
        '
        '居中计时器
        '
        Me.居中计时器.Enabled = True
        Me.居中计时器.Interval = 1.0R
        Me.居中计时器.SynchronizingObject = Me
        '
        '中部
        '
        Me.中部.BackColor = System.Drawing.Color.Transparent
        Me.中部.Controls.Add(Me.shuoming)
        Me.中部.Controls.Add(Me.清零)
        Me.中部.Controls.Add(Me.Label6)
        Me.中部.Controls.Add(Me.Label5)
        Me.中部.Controls.Add(Me.Label4)
        Me.中部.Controls.Add(Me.jszj)
        Me.中部.Controls.Add(Me.jssl)
        Me.中部.Controls.Add(Me.jsdj)
        Me.中部.Controls.Add(Me.Label3)
        Me.中部.Controls.Add(Me.Label2)
        Me.中部.Controls.Add(Me.Label1)
        Me.中部.Controls.Add(Me.zy)
        Me.中部.Controls.Add(Me.dy)
        Me.中部.Controls.Add(Me.zt)
        Me.中部.Controls.Add(Me.sl)
        Me.中部.Controls.Add(Me.zj)
        Me.中部.Controls.Add(Me.dt)
        Me.中部.Controls.Add(Me.dj)
        Me.中部.Location = New System.Drawing.Point(71, 78)
        Me.中部.Name = "中部"
        Me.中部.Size = New System.Drawing.Size(778, 320)
        Me.中部.TabIndex = 5
        Me.中部.Visible = False
        '
        'shuoming
        '
        Me.shuoming.AutoSize = True
        Me.shuoming.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.shuoming.ForeColor = System.Drawing.Color.Gold
        Me.shuoming.Location = New System.Drawing.Point(91, 272)
        Me.shuoming.Name = "shuoming"
        Me.shuoming.Size = New System.Drawing.Size(62, 16)
        Me.shuoming.TabIndex = 7
        Me.shuoming.Text = "Label7"
        '
        '清零
        '
        Me.清零.Location = New System.Drawing.Point(601, 117)
        Me.清零.Name = "清零"
        Me.清零.Size = New System.Drawing.Size(96, 65)
        Me.清零.TabIndex = 4
        Me.清零.Text = "清零"
        Me.清零.UseVisualStyleBackColor = True
        '
        '控制按钮
        '
        Me.控制按钮.BackColor = System.Drawing.Color.Transparent
        Me.控制按钮.Controls.Add(Me.最小化)
        Me.控制按钮.Controls.Add(Me.tc)
        Me.控制按钮.Controls.Add(Me.最大化还原)
        Me.控制按钮.Location = New System.Drawing.Point(730, -1)
        Me.控制按钮.Name = "控制按钮"
        Me.控制按钮.Size = New System.Drawing.Size(190, 36)
        Me.控制按钮.TabIndex = 6
        Me.控制按钮.Visible = False
        '
        '标题
        '
        Me.标题.AutoSize = True
        Me.标题.BackColor = System.Drawing.Color.Transparent
        Me.标题.Font = New System.Drawing.Font("华文新魏", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标题.ForeColor = System.Drawing.Color.Yellow
        Me.标题.Location = New System.Drawing.Point(257, 13)
        Me.标题.Name = "标题"
        Me.标题.Size = New System.Drawing.Size(406, 48)
        Me.标题.TabIndex = 1
        Me.标题.Text = "天下3交易助手1.0"
        Me.标题.Visible = False
        '
        '淡入计时器
        '
        Me.淡入计时器.Enabled = True
        Me.淡入计时器.Interval = 10
        '
        '淡出计时器
        '
        Me.淡出计时器.Interval = 10.0R
        Me.淡出计时器.SynchronizingObject = Me
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(921, 536)
        Me.Controls.Add(Me.控制按钮)
        Me.Controls.Add(Me.中部)
        Me.Controls.Add(Me.标题)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "天下3-交易助手"
        Me.TransparencyKey = System.Drawing.Color.Transparent
        CType(Me.居中计时器, System.ComponentModel.ISupportInitialize).EndInit()
        Me.中部.ResumeLayout(False)
        Me.中部.PerformLayout()
        Me.控制按钮.ResumeLayout(False)
        CType(Me.淡出计时器, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dj As TextBox
    Friend WithEvents dt As TextBox
    Friend WithEvents dy As TextBox
    Friend WithEvents zj As TextBox
    Friend WithEvents zt As TextBox
    Friend WithEvents zy As TextBox
    Friend WithEvents sl As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents jsdj As Button
    Friend WithEvents jssl As Button
    Friend WithEvents tc As Button
    Friend WithEvents jszj As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents 最小化 As Button
    Friend WithEvents 最大化还原 As Button
    Friend WithEvents 居中计时器 As Timers.Timer
    Friend WithEvents 控制按钮 As Panel
    Friend WithEvents 中部 As Panel
    Friend WithEvents 标题 As Label
    Friend WithEvents 清零 As Button
    Friend WithEvents shuoming As Label
    Friend WithEvents 淡入计时器 As Timer
    Friend WithEvents 淡出计时器 As Timers.Timer
End Class
