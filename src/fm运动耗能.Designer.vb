<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm运动耗能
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem_Return = New System.Windows.Forms.MenuItem
        Me.bt_jisuan = New System.Windows.Forms.Button
        Me.bt_add = New System.Windows.Forms.Button
        Me.bt_xuanze = New System.Windows.Forms.Button
        Me.txt_time = New System.Windows.Forms.TextBox
        Me.txt_weight = New System.Windows.Forms.TextBox
        Me.txt_show = New System.Windows.Forms.TextBox
        Me.txt_name = New System.Windows.Forms.TextBox
        Me.t_txt_name = New System.Windows.Forms.Label
        Me.t_txt_time = New System.Windows.Forms.Label
        Me.t_txt_weight = New System.Windows.Forms.Label
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem_Return)
        '
        'MenuItem_Return
        '
        Me.MenuItem_Return.Text = "返回"
        '
        'bt_jisuan
        '
        Me.bt_jisuan.Location = New System.Drawing.Point(168, 85)
        Me.bt_jisuan.Name = "bt_jisuan"
        Me.bt_jisuan.Size = New System.Drawing.Size(69, 25)
        Me.bt_jisuan.TabIndex = 27
        Me.bt_jisuan.Text = "计算"
        '
        'bt_add
        '
        Me.bt_add.Location = New System.Drawing.Point(85, 85)
        Me.bt_add.Name = "bt_add"
        Me.bt_add.Size = New System.Drawing.Size(69, 25)
        Me.bt_add.TabIndex = 26
        Me.bt_add.Text = "添加运动类型"
        '
        'bt_xuanze
        '
        Me.bt_xuanze.Location = New System.Drawing.Point(3, 85)
        Me.bt_xuanze.Name = "bt_xuanze"
        Me.bt_xuanze.Size = New System.Drawing.Size(69, 25)
        Me.bt_xuanze.TabIndex = 25
        Me.bt_xuanze.Text = "选择运动"
        '
        'txt_time
        '
        Me.txt_time.Location = New System.Drawing.Point(92, 57)
        Me.txt_time.Name = "txt_time"
        Me.txt_time.Size = New System.Drawing.Size(145, 21)
        Me.txt_time.TabIndex = 24
        '
        'txt_weight
        '
        Me.txt_weight.Location = New System.Drawing.Point(92, 30)
        Me.txt_weight.Name = "txt_weight"
        Me.txt_weight.Size = New System.Drawing.Size(145, 21)
        Me.txt_weight.TabIndex = 22
        '
        'txt_show
        '
        Me.txt_show.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_show.Location = New System.Drawing.Point(3, 116)
        Me.txt_show.Multiline = True
        Me.txt_show.Name = "txt_show"
        Me.txt_show.ReadOnly = True
        Me.txt_show.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_show.Size = New System.Drawing.Size(234, 101)
        Me.txt_show.TabIndex = 23
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(92, 3)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.ReadOnly = True
        Me.txt_name.Size = New System.Drawing.Size(145, 21)
        Me.txt_name.TabIndex = 21
        '
        't_txt_name
        '
        Me.t_txt_name.Location = New System.Drawing.Point(3, 5)
        Me.t_txt_name.Name = "t_txt_name"
        Me.t_txt_name.Size = New System.Drawing.Size(88, 20)
        Me.t_txt_name.Text = "运动名称:"
        Me.t_txt_name.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        't_txt_time
        '
        Me.t_txt_time.Location = New System.Drawing.Point(3, 58)
        Me.t_txt_time.Name = "t_txt_time"
        Me.t_txt_time.Size = New System.Drawing.Size(88, 20)
        Me.t_txt_time.Text = "运动时间:"
        Me.t_txt_time.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        't_txt_weight
        '
        Me.t_txt_weight.Location = New System.Drawing.Point(3, 32)
        Me.t_txt_weight.Name = "t_txt_weight"
        Me.t_txt_weight.Size = New System.Drawing.Size(88, 20)
        Me.t_txt_weight.Text = "运动体重:"
        Me.t_txt_weight.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = "YOUR_APP_ID"
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 43
        '
        'fm运动耗能
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.bt_jisuan)
        Me.Controls.Add(Me.bt_add)
        Me.Controls.Add(Me.bt_xuanze)
        Me.Controls.Add(Me.txt_time)
        Me.Controls.Add(Me.txt_weight)
        Me.Controls.Add(Me.txt_show)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.t_txt_name)
        Me.Controls.Add(Me.t_txt_time)
        Me.Controls.Add(Me.t_txt_weight)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm运动耗能"
        Me.Text = "运动耗能"
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents bt_jisuan As System.Windows.Forms.Button
    Friend WithEvents bt_add As System.Windows.Forms.Button
    Friend WithEvents bt_xuanze As System.Windows.Forms.Button
    Friend WithEvents txt_time As System.Windows.Forms.TextBox
    Friend WithEvents txt_weight As System.Windows.Forms.TextBox
    Friend WithEvents txt_show As System.Windows.Forms.TextBox
    Friend WithEvents txt_name As System.Windows.Forms.TextBox
    Friend WithEvents t_txt_name As System.Windows.Forms.Label
    Friend WithEvents t_txt_time As System.Windows.Forms.Label
    Friend WithEvents t_txt_weight As System.Windows.Forms.Label
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView
End Class
