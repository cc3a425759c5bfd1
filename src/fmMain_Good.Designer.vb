<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmMain_Good
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Menu选项 = New System.Windows.Forms.MenuItem()
        Me.Menu准备期 = New System.Windows.Forms.MenuItem()
        Me.Menu妊娠期 = New System.Windows.Forms.MenuItem()
        Me.Menu计算器 = New System.Windows.Forms.MenuItem()
        Me.Menu胎儿大小计算器 = New System.Windows.Forms.MenuItem()
        Me.Menu退出 = New System.Windows.Forms.MenuItem()
        Me.Menu系统 = New System.Windows.Forms.MenuItem()
        Me.Menu帮助 = New System.Windows.Forms.MenuItem()
        Me.Menu预产期计算器 = New System.Windows.Forms.MenuItem()
        Me.Menu关于 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CommonADView1 = New TeleadMobileAD.CommonADView()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.Menu选项)
        Me.MainMenu1.MenuItems.Add(Me.Menu系统)
        '
        'Menu选项
        '
        Me.Menu选项.MenuItems.Add(Me.Menu准备期)
        Me.Menu选项.MenuItems.Add(Me.Menu妊娠期)
        Me.Menu选项.MenuItems.Add(Me.Menu计算器)
        Me.Menu选项.MenuItems.Add(Me.Menu胎儿大小计算器)
        Me.Menu选项.MenuItems.Add(Me.Menu退出)
        Me.Menu选项.Text = "选项"
        '
        'Menu准备期
        '
        Me.Menu准备期.Text = "准备期"
        '
        'Menu妊娠期
        '
        Me.Menu妊娠期.Text = "妊娠期"
        '
        'Menu计算器
        '
        Me.Menu计算器.Text = "计算器"
        '
        'Menu胎儿大小计算器
        '
        Me.Menu胎儿大小计算器.Text = "胎儿大小计算器"
        '
        'Menu退出
        '
        Me.Menu退出.Text = "退出"
        '
        'Menu系统
        '
        Me.Menu系统.MenuItems.Add(Me.Menu帮助)
        Me.Menu系统.MenuItems.Add(Me.Menu预产期计算器)
        Me.Menu系统.MenuItems.Add(Me.Menu关于)
        Me.Menu系统.Text = "系统"
        '
        'Menu帮助
        '
        Me.Menu帮助.Text = "帮助"
        '
        'Menu预产期计算器
        '
        Me.Menu预产期计算器.Text = "预产期计算器(&B)"
        '
        'Menu关于
        '
        Me.Menu关于.Text = "关于"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 268)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = "YOUR_APP_ID"
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 58
        '
        'fmMain_Good
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fmMain_Good"
        Me.Text = "预产宝"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Menu选项 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu准备期 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu妊娠期 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu计算器 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu系统 As System.Windows.Forms.MenuItem
    Private MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Menu帮助 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu关于 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu预产期计算器 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu胎儿大小计算器 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu退出 As System.Windows.Forms.MenuItem
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView
End Class
