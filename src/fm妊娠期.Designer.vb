<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm妊娠期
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
        Me.Btn_今日 = New System.Windows.Forms.Button
        Me.Btn_孕期划分 = New System.Windows.Forms.Button
        Me.Btn_孕期记录 = New System.Windows.Forms.Button
        Me.Btn_孕期体重 = New System.Windows.Forms.Button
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
        'Btn_今日
        '
        Me.Btn_今日.Location = New System.Drawing.Point(50, 20)
        Me.Btn_今日.Name = "Btn_今日"
        Me.Btn_今日.Size = New System.Drawing.Size(140, 30)
        Me.Btn_今日.TabIndex = 0
        Me.Btn_今日.Text = "今日"
        '
        'Btn_孕期划分
        '
        Me.Btn_孕期划分.Location = New System.Drawing.Point(50, 64)
        Me.Btn_孕期划分.Name = "Btn_孕期划分"
        Me.Btn_孕期划分.Size = New System.Drawing.Size(140, 30)
        Me.Btn_孕期划分.TabIndex = 1
        Me.Btn_孕期划分.Text = "孕期划分"
        '
        'Btn_孕期记录
        '
        Me.Btn_孕期记录.Location = New System.Drawing.Point(50, 108)
        Me.Btn_孕期记录.Name = "Btn_孕期记录"
        Me.Btn_孕期记录.Size = New System.Drawing.Size(140, 30)
        Me.Btn_孕期记录.TabIndex = 2
        Me.Btn_孕期记录.Text = "孕期记录"
        '
        'Btn_孕期体重
        '
        Me.Btn_孕期体重.Location = New System.Drawing.Point(50, 152)
        Me.Btn_孕期体重.Name = "Btn_孕期体重"
        Me.Btn_孕期体重.Size = New System.Drawing.Size(140, 30)
        Me.Btn_孕期体重.TabIndex = 3
        Me.Btn_孕期体重.Text = "孕期体重监测"
        '
        'fm妊娠期
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Btn_今日)
        Me.Controls.Add(Me.Btn_孕期划分)
        Me.Controls.Add(Me.Btn_孕期记录)
        Me.Controls.Add(Me.Btn_孕期体重)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm妊娠期"
        Me.Text = "妊娠期"
        Me.ResumeLayout(False)

    End Sub

    Private MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents Btn_今日 As System.Windows.Forms.Button
    Friend WithEvents Btn_孕期划分 As System.Windows.Forms.Button
    Friend WithEvents Btn_孕期记录 As System.Windows.Forms.Button
    Friend WithEvents Btn_孕期体重 As System.Windows.Forms.Button
End Class
