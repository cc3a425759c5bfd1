<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm个人信息_Good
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
        Me.Panel3313 = New System.Windows.Forms.Panel
        Me.Rdo_经期 = New System.Windows.Forms.RadioButton
        Me.Rdo_排卵日 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.DTP_StartDate = New System.Windows.Forms.DateTimePicker
        Me.UCMyDate1 = New UCMyDate
        Me.Btn_他她迷 = New System.Windows.Forms.Button
        Me.Panel3313.SuspendLayout()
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
        'Panel3313
        '
        Me.Panel3313.Controls.Add(Me.Rdo_经期)
        Me.Panel3313.Controls.Add(Me.Rdo_排卵日)
        Me.Panel3313.Location = New System.Drawing.Point(2, 223)
        Me.Panel3313.Name = "Panel3313"
        Me.Panel3313.Size = New System.Drawing.Size(150, 24)
        '
        'Rdo_经期
        '
        Me.Rdo_经期.Location = New System.Drawing.Point(2, 2)
        Me.Rdo_经期.Name = "Rdo_经期"
        Me.Rdo_经期.Size = New System.Drawing.Size(66, 20)
        Me.Rdo_经期.TabIndex = 0
        Me.Rdo_经期.Text = "经期"
        '
        'Rdo_排卵日
        '
        Me.Rdo_排卵日.Location = New System.Drawing.Point(70, 2)
        Me.Rdo_排卵日.Name = "Rdo_排卵日"
        Me.Rdo_排卵日.Size = New System.Drawing.Size(78, 20)
        Me.Rdo_排卵日.TabIndex = 1
        Me.Rdo_排卵日.Text = "排卵日"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Text = "末次月经："
        '
        'DTP_StartDate
        '
        Me.DTP_StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_StartDate.Location = New System.Drawing.Point(84, 2)
        Me.DTP_StartDate.Name = "DTP_StartDate"
        Me.DTP_StartDate.Size = New System.Drawing.Size(152, 22)
        Me.DTP_StartDate.TabIndex = 2
        '
        'UCMyDate1
        '
        Me.UCMyDate1.Location = New System.Drawing.Point(2, 28)
        Me.UCMyDate1.Name = "UCMyDate1"
        Me.UCMyDate1.Size = New System.Drawing.Size(236, 193)
        Me.UCMyDate1.TabIndex = 3
        '
        'Btn_他她迷
        '
        Me.Btn_他她迷.Location = New System.Drawing.Point(158, 223)
        Me.Btn_他她迷.Name = "Btn_他她迷"
        Me.Btn_他她迷.Size = New System.Drawing.Size(78, 24)
        Me.Btn_他她迷.TabIndex = 4
        Me.Btn_他她迷.Text = "他她迷"
        '
        'fm个人信息_Good
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Panel3313)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_StartDate)
        Me.Controls.Add(Me.UCMyDate1)
        Me.Controls.Add(Me.Btn_他她迷)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm个人信息_Good"
        Me.Text = "准备期"
        Me.Panel3313.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents Panel3313 As System.Windows.Forms.Panel
    Friend WithEvents Rdo_经期 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo_排卵日 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP_StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents UCMyDate1 As UCMyDate
    Friend WithEvents Btn_他她迷 As System.Windows.Forms.Button
End Class
