<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm体重指数计算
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
    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox结论 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox身高 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox体重 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Clear As System.Windows.Forms.Button
    Friend WithEvents Btn_Computer As System.Windows.Forms.Button
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem_Return = New System.Windows.Forms.MenuItem
        Me.TextBox结论 = New System.Windows.Forms.TextBox
        Me.TextBox身高 = New System.Windows.Forms.TextBox
        Me.TextBox体重 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Btn_Clear = New System.Windows.Forms.Button
        Me.Btn_Computer = New System.Windows.Forms.Button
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
        'TextBox结论
        '
        Me.TextBox结论.AcceptsReturn = True
        Me.TextBox结论.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox结论.Location = New System.Drawing.Point(3, 84)
        Me.TextBox结论.Multiline = True
        Me.TextBox结论.Name = "TextBox结论"
        Me.TextBox结论.ReadOnly = True
        Me.TextBox结论.Size = New System.Drawing.Size(234, 132)
        Me.TextBox结论.TabIndex = 8
        '
        'TextBox身高
        '
        Me.TextBox身高.AcceptsReturn = True
        Me.TextBox身高.Location = New System.Drawing.Point(93, 30)
        Me.TextBox身高.Name = "TextBox身高"
        Me.TextBox身高.Size = New System.Drawing.Size(144, 21)
        Me.TextBox身高.TabIndex = 9
        '
        'TextBox体重
        '
        Me.TextBox体重.Location = New System.Drawing.Point(93, 4)
        Me.TextBox体重.Name = "TextBox体重"
        Me.TextBox体重.Size = New System.Drawing.Size(144, 21)
        Me.TextBox体重.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(3, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 20)
        Me.Label2.Text = "身高："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 20)
        Me.Label1.Text = "体重："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Clear
        '
        Me.Btn_Clear.Location = New System.Drawing.Point(170, 56)
        Me.Btn_Clear.Name = "Btn_Clear"
        Me.Btn_Clear.Size = New System.Drawing.Size(67, 23)
        Me.Btn_Clear.TabIndex = 6
        Me.Btn_Clear.Text = "清除"
        '
        'Btn_Computer
        '
        Me.Btn_Computer.Location = New System.Drawing.Point(93, 56)
        Me.Btn_Computer.Name = "Btn_Computer"
        Me.Btn_Computer.Size = New System.Drawing.Size(67, 23)
        Me.Btn_Computer.TabIndex = 7
        Me.Btn_Computer.Text = "计算"
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = "http://app.teleadm.cn/res/images/ad_gym_vender.jpg"
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 13
        '
        'fm体重指数计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.TextBox结论)
        Me.Controls.Add(Me.TextBox身高)
        Me.Controls.Add(Me.TextBox体重)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_Clear)
        Me.Controls.Add(Me.Btn_Computer)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm体重指数计算"
        Me.Text = "体质指数计算"
        Me.ResumeLayout(False)

    End Sub

End Class
