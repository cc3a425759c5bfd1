Option Explicit On 
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm体脂率计算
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox结论 = New System.Windows.Forms.TextBox
        Me.Txt_weight = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Rdb_Lw = New System.Windows.Forms.RadioButton
        Me.Rdo_BF = New System.Windows.Forms.RadioButton
        Me.Lbl_Line = New System.Windows.Forms.Label
        Me.Rdo_Fw = New System.Windows.Forms.RadioButton
        Me.Rdo_girl = New System.Windows.Forms.RadioButton
        Me.Rdo_Boy = New System.Windows.Forms.RadioButton
        Me.Txt_Height = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txt_abdomen = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Txt_neck = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Txt_result = New System.Windows.Forms.TextBox
        Me.Label_体脂率 = New System.Windows.Forms.Label
        Me.Btn_computer = New System.Windows.Forms.Button
        Me.Btn_cancel = New System.Windows.Forms.Button
        Me.Txt_臀围 = New System.Windows.Forms.TextBox
        Me.Label_臀围 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem_Return = New System.Windows.Forms.MenuItem
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 19)
        Me.Label2.Text = ""
        '
        'TextBox结论
        '
        Me.TextBox结论.AcceptsReturn = True
        Me.TextBox结论.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox结论.Location = New System.Drawing.Point(3, 140)
        Me.TextBox结论.Multiline = True
        Me.TextBox结论.Name = "TextBox结论"
        Me.TextBox结论.ReadOnly = True
        Me.TextBox结论.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox结论.Size = New System.Drawing.Size(234, 77)
        Me.TextBox结论.TabIndex = 14
        '
        'Txt_weight
        '
        Me.Txt_weight.Location = New System.Drawing.Point(71, 27)
        Me.Txt_weight.Name = "Txt_weight"
        Me.Txt_weight.Size = New System.Drawing.Size(48, 21)
        Me.Txt_weight.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 19)
        Me.Label3.Text = ""
        '
        'Rdb_Lw
        '
        Me.Rdb_Lw.Location = New System.Drawing.Point(3, 22)
        Me.Rdb_Lw.Name = "Rdb_Lw"
        Me.Rdb_Lw.Size = New System.Drawing.Size(69, 15)
        Me.Rdb_Lw.TabIndex = 5
        Me.Rdb_Lw.TabStop = False
        Me.Rdb_Lw.Text = ""
        '
        'Rdo_BF
        '
        Me.Rdo_BF.Checked = True
        Me.Rdo_BF.Location = New System.Drawing.Point(3, 3)
        Me.Rdo_BF.Name = "Rdo_BF"
        Me.Rdo_BF.Size = New System.Drawing.Size(69, 15)
        Me.Rdo_BF.TabIndex = 4
        Me.Rdo_BF.Text = ""
        '
        'Lbl_Line
        '
        Me.Lbl_Line.Location = New System.Drawing.Point(-4, 98)
        Me.Lbl_Line.Name = "Lbl_Line"
        Me.Lbl_Line.Size = New System.Drawing.Size(246, 1)
        Me.Lbl_Line.Text = ""
        Me.Lbl_Line.Visible = False
        '
        'Rdo_Fw
        '
        Me.Rdo_Fw.Location = New System.Drawing.Point(3, 41)
        Me.Rdo_Fw.Name = "Rdo_Fw"
        Me.Rdo_Fw.Size = New System.Drawing.Size(69, 15)
        Me.Rdo_Fw.TabIndex = 6
        Me.Rdo_Fw.TabStop = False
        Me.Rdo_Fw.Text = ""
        '
        'Rdo_girl
        '
        Me.Rdo_girl.Location = New System.Drawing.Point(88, 3)
        Me.Rdo_girl.Name = "Rdo_girl"
        Me.Rdo_girl.Size = New System.Drawing.Size(41, 15)
        Me.Rdo_girl.TabIndex = 17
        Me.Rdo_girl.Text = ""
        '
        'Rdo_Boy
        '
        Me.Rdo_Boy.Checked = True
        Me.Rdo_Boy.Location = New System.Drawing.Point(52, 3)
        Me.Rdo_Boy.Name = "Rdo_Boy"
        Me.Rdo_Boy.Size = New System.Drawing.Size(35, 15)
        Me.Rdo_Boy.TabIndex = 16
        Me.Rdo_Boy.Text = ""
        '
        'Txt_Height
        '
        Me.Txt_Height.Location = New System.Drawing.Point(189, 27)
        Me.Txt_Height.Name = "Txt_Height"
        Me.Txt_Height.Size = New System.Drawing.Size(48, 21)
        Me.Txt_Height.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(126, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 19)
        Me.Label6.Text = ""
        '
        'Txt_abdomen
        '
        Me.Txt_abdomen.Location = New System.Drawing.Point(189, 51)
        Me.Txt_abdomen.Name = "Txt_abdomen"
        Me.Txt_abdomen.Size = New System.Drawing.Size(48, 21)
        Me.Txt_abdomen.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(126, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 19)
        Me.Label5.Text = ""
        '
        'Txt_neck
        '
        Me.Txt_neck.Location = New System.Drawing.Point(71, 51)
        Me.Txt_neck.Name = "Txt_neck"
        Me.Txt_neck.Size = New System.Drawing.Size(48, 21)
        Me.Txt_neck.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(3, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 19)
        Me.Label7.Text = ""
        '
        'Txt_result
        '
        Me.Txt_result.Location = New System.Drawing.Point(172, 79)
        Me.Txt_result.Name = "Txt_result"
        Me.Txt_result.ReadOnly = True
        Me.Txt_result.Size = New System.Drawing.Size(65, 21)
        Me.Txt_result.TabIndex = 28
        '
        'Label_体脂率
        '
        Me.Label_体脂率.Location = New System.Drawing.Point(94, 81)
        Me.Label_体脂率.Name = "Label_体脂率"
        Me.Label_体脂率.Size = New System.Drawing.Size(87, 19)
        Me.Label_体脂率.Text = ""
        '
        'Btn_computer
        '
        Me.Btn_computer.Location = New System.Drawing.Point(94, 115)
        Me.Btn_computer.Name = "Btn_computer"
        Me.Btn_computer.Size = New System.Drawing.Size(65, 22)
        Me.Btn_computer.TabIndex = 30
        Me.Btn_computer.Text = ""
        '
        'Btn_cancel
        '
        Me.Btn_cancel.Location = New System.Drawing.Point(172, 115)
        Me.Btn_cancel.Name = "Btn_cancel"
        Me.Btn_cancel.Size = New System.Drawing.Size(65, 22)
        Me.Btn_cancel.TabIndex = 31
        Me.Btn_cancel.Text = ""
        '
        'Txt_臀围
        '
        Me.Txt_臀围.Location = New System.Drawing.Point(189, 3)
        Me.Txt_臀围.Name = "Txt_臀围"
        Me.Txt_臀围.Size = New System.Drawing.Size(48, 21)
        Me.Txt_臀围.TabIndex = 34
        Me.Txt_臀围.Visible = False
        '
        'Label_臀围
        '
        Me.Label_臀围.Location = New System.Drawing.Point(126, 3)
        Me.Label_臀围.Name = "Label_臀围"
        Me.Label_臀围.Size = New System.Drawing.Size(71, 19)
        Me.Label_臀围.Text = ""
        Me.Label_臀围.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Rdo_BF)
        Me.Panel1.Controls.Add(Me.Rdb_Lw)
        Me.Panel1.Controls.Add(Me.Rdo_Fw)
        Me.Panel1.Location = New System.Drawing.Point(3, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(77, 61)
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem_Return)
        '
        'MenuItem_Return
        '
        Me.MenuItem_Return.Text = ""
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = "YOUR_AD_APP_ID"
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 42
        '
        'fm体脂率计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.Rdo_Boy)
        Me.Controls.Add(Me.Txt_Height)
        Me.Controls.Add(Me.Txt_weight)
        Me.Controls.Add(Me.Txt_result)
        Me.Controls.Add(Me.Label_体脂率)
        Me.Controls.Add(Me.Btn_computer)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Txt_neck)
        Me.Controls.Add(Me.Txt_臀围)
        Me.Controls.Add(Me.Txt_abdomen)
        Me.Controls.Add(Me.Label_臀围)
        Me.Controls.Add(Me.Btn_cancel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Lbl_Line)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox结论)
        Me.Controls.Add(Me.Rdo_girl)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm体脂率计算"
        Me.Text = ""
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox结论 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_weight As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Rdb_Lw As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo_BF As System.Windows.Forms.RadioButton
    Friend WithEvents Lbl_Line As System.Windows.Forms.Label
    Friend WithEvents Rdo_Fw As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo_girl As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo_Boy As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_Height As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_abdomen As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_neck As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_result As System.Windows.Forms.TextBox
    Friend WithEvents Label_体脂率 As System.Windows.Forms.Label
    Friend WithEvents Btn_computer As System.Windows.Forms.Button
    Friend WithEvents Btn_cancel As System.Windows.Forms.Button
    Friend WithEvents Txt_臀围 As System.Windows.Forms.TextBox
    Friend WithEvents Label_臀围 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView
End Class
