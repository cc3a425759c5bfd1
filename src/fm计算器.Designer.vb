<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm计算器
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
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem_Return = New System.Windows.Forms.MenuItem
        Me.Btn_体重指数 = New System.Windows.Forms.Button
        Me.Btn_体脂率 = New System.Windows.Forms.Button
        Me.Btn_食物营养 = New System.Windows.Forms.Button
        Me.Btn_运动耗能 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem_Return)
        '
        'MenuItem_Return
        '
        Me.MenuItem_Return.Text = "返回"
        '
        'Btn_体重指数
        '
        Me.Btn_体重指数.Location = New System.Drawing.Point(50, 20)
        Me.Btn_体重指数.Name = "Btn_体重指数"
        Me.Btn_体重指数.Size = New System.Drawing.Size(140, 30)
        Me.Btn_体重指数.TabIndex = 0
        Me.Btn_体重指数.Text = "体重指数计算"
        '
        'Btn_体脂率
        '
        Me.Btn_体脂率.Location = New System.Drawing.Point(50, 64)
        Me.Btn_体脂率.Name = "Btn_体脂率"
        Me.Btn_体脂率.Size = New System.Drawing.Size(140, 30)
        Me.Btn_体脂率.TabIndex = 1
        Me.Btn_体脂率.Text = "体脂率计算"
        '
        'Btn_食物营养
        '
        Me.Btn_食物营养.Location = New System.Drawing.Point(50, 108)
        Me.Btn_食物营养.Name = "Btn_食物营养"
        Me.Btn_食物营养.Size = New System.Drawing.Size(140, 30)
        Me.Btn_食物营养.TabIndex = 2
        Me.Btn_食物营养.Text = "食物营养计算"
        '
        'Btn_运动耗能
        '
        Me.Btn_运动耗能.Location = New System.Drawing.Point(50, 152)
        Me.Btn_运动耗能.Name = "Btn_运动耗能"
        Me.Btn_运动耗能.Size = New System.Drawing.Size(140, 30)
        Me.Btn_运动耗能.TabIndex = 3
        Me.Btn_运动耗能.Text = "运动耗能计算"
        '
        'fm计算器
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Btn_体重指数)
        Me.Controls.Add(Me.Btn_体脂率)
        Me.Controls.Add(Me.Btn_食物营养)
        Me.Controls.Add(Me.Btn_运动耗能)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm计算器"
        Me.Text = "计算器"
        Me.ResumeLayout(False)

    End Sub

    Private MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents Btn_体重指数 As System.Windows.Forms.Button
    Friend WithEvents Btn_体脂率 As System.Windows.Forms.Button
    Friend WithEvents Btn_食物营养 As System.Windows.Forms.Button
    Friend WithEvents Btn_运动耗能 As System.Windows.Forms.Button
End Class
