<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm孕期划分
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
    Private MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Txt_妊娠早期 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_妊娠晚期 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_妊娠中期 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Btn_Return As System.Windows.Forms.Button
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Txt_妊娠早期 = New System.Windows.Forms.TextBox
        Me.Txt_妊娠晚期 = New System.Windows.Forms.TextBox
        Me.Txt_妊娠中期 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Btn_Return = New System.Windows.Forms.Button
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.SuspendLayout()
        '
        'Txt_妊娠早期
        '
        Me.Txt_妊娠早期.Location = New System.Drawing.Point(89, 73)
        Me.Txt_妊娠早期.Name = "Txt_妊娠早期"
        Me.Txt_妊娠早期.ReadOnly = True
        Me.Txt_妊娠早期.Size = New System.Drawing.Size(148, 21)
        Me.Txt_妊娠早期.TabIndex = 14
        '
        'Txt_妊娠晚期
        '
        Me.Txt_妊娠晚期.Location = New System.Drawing.Point(89, 117)
        Me.Txt_妊娠晚期.Name = "Txt_妊娠晚期"
        Me.Txt_妊娠晚期.ReadOnly = True
        Me.Txt_妊娠晚期.Size = New System.Drawing.Size(148, 21)
        Me.Txt_妊娠晚期.TabIndex = 13
        '
        'Txt_妊娠中期
        '
        Me.Txt_妊娠中期.Location = New System.Drawing.Point(89, 95)
        Me.Txt_妊娠中期.Name = "Txt_妊娠中期"
        Me.Txt_妊娠中期.ReadOnly = True
        Me.Txt_妊娠中期.Size = New System.Drawing.Size(148, 21)
        Me.Txt_妊娠中期.TabIndex = 12
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(3, 73)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(83, 21)
        Me.TextBox4.TabIndex = 11
        Me.TextBox4.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(3, 117)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(83, 21)
        Me.TextBox2.TabIndex = 10
        Me.TextBox2.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(3, 95)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(83, 21)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(234, 20)
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(3, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(234, 20)
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(234, 20)
        Me.Label3.Text = ""
        '
        'Btn_Return
        '
        Me.Btn_Return.Location = New System.Drawing.Point(71, 185)
        Me.Btn_Return.Name = "Btn_Return"
        Me.Btn_Return.Size = New System.Drawing.Size(98, 23)
        Me.Btn_Return.TabIndex = 15
        Me.Btn_Return.Text = ""
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = ""
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 61
        '
        'fm孕期划分
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.Btn_Return)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_妊娠早期)
        Me.Controls.Add(Me.Txt_妊娠晚期)
        Me.Controls.Add(Me.Txt_妊娠中期)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm孕期划分"
        Me.Text = ""
        Me.ResumeLayout(False)

    End Sub
End Class
