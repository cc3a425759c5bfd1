<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm孕期体重监测
    Inherits System.Windows.Forms.Form

    '窗体重写 dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Visual Basic 窗体设计器所必需的。
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_OldWeight As System.Windows.Forms.TextBox
    Friend WithEvents Txt_CurrentWeight As System.Windows.Forms.TextBox
    Friend WithEvents Cbo_Week As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Btn_Ok As System.Windows.Forms.Button
    Friend WithEvents Btn_ReSet As System.Windows.Forms.Button
    Friend WithEvents Btn_Return As System.Windows.Forms.Button
    Friend WithEvents Txt_Note As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txt_OldWeight = New System.Windows.Forms.TextBox
        Me.Txt_CurrentWeight = New System.Windows.Forms.TextBox
        Me.Cbo_Week = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Btn_Ok = New System.Windows.Forms.Button
        Me.Btn_ReSet = New System.Windows.Forms.Button
        Me.Btn_Return = New System.Windows.Forms.Button
        Me.Txt_Note = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 20)
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(3, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 20)
        Me.Label2.Text = "上次体重"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 20)
        Me.Label3.Text = "本次体重"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_OldWeight
        '
        Me.Txt_OldWeight.Location = New System.Drawing.Point(93, 30)
        Me.Txt_OldWeight.Name = "Txt_OldWeight"
        Me.Txt_OldWeight.Size = New System.Drawing.Size(93, 21)
        Me.Txt_OldWeight.TabIndex = 5
        '
        'Txt_CurrentWeight
        '
        Me.Txt_CurrentWeight.Location = New System.Drawing.Point(93, 53)
        Me.Txt_CurrentWeight.Name = "Txt_CurrentWeight"
        Me.Txt_CurrentWeight.Size = New System.Drawing.Size(93, 21)
        Me.Txt_CurrentWeight.TabIndex = 6
        '
        'Cbo_Week
        '
        Me.Cbo_Week.Location = New System.Drawing.Point(93, 77)
        Me.Cbo_Week.Name = "Cbo_Week"
        Me.Cbo_Week.Size = New System.Drawing.Size(93, 22)
        Me.Cbo_Week.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(187, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 20)
        Me.Label4.Text = "(斤)"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(187, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 20)
        Me.Label5.Text = "(斤)"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(187, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 20)
        Me.Label6.Text = ""
        '
        'Btn_Ok
        '
        Me.Btn_Ok.Location = New System.Drawing.Point(3, 104)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.Size = New System.Drawing.Size(66, 20)
        Me.Btn_Ok.TabIndex = 14
        Me.Btn_Ok.Text = "确定"
        '
        'Btn_ReSet
        '
        Me.Btn_ReSet.Location = New System.Drawing.Point(87, 104)
        Me.Btn_ReSet.Name = "Btn_ReSet"
        Me.Btn_ReSet.Size = New System.Drawing.Size(66, 20)
        Me.Btn_ReSet.TabIndex = 15
        Me.Btn_ReSet.Text = "重置"
        '
        'Btn_Return
        '
        Me.Btn_Return.Location = New System.Drawing.Point(171, 104)
        Me.Btn_Return.Name = "Btn_Return"
        Me.Btn_Return.Size = New System.Drawing.Size(66, 20)
        Me.Btn_Return.TabIndex = 16
        Me.Btn_Return.Text = "返回"
        '
        'Txt_Note
        '
        Me.Txt_Note.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Note.Location = New System.Drawing.Point(3, 129)
        Me.Txt_Note.Multiline = True
        Me.Txt_Note.Name = "Txt_Note"
        Me.Txt_Note.ReadOnly = True
        Me.Txt_Note.Size = New System.Drawing.Size(234, 88)
        Me.Txt_Note.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(3, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(234, 20)
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = Nothing
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 62
        '
        'fm孕期体重监测
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txt_Note)
        Me.Controls.Add(Me.Btn_Return)
        Me.Controls.Add(Me.Btn_ReSet)
        Me.Controls.Add(Me.Btn_Ok)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Cbo_Week)
        Me.Controls.Add(Me.Txt_CurrentWeight)
        Me.Controls.Add(Me.Txt_OldWeight)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm孕期体重监测"
        Me.Text = "孕期体重"
        Me.ResumeLayout(False)

    End Sub
End Class
