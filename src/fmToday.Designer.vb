<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmToday
    Inherits System.Windows.Forms.Form

#Region "Windows Form デザイナで生成されたコード "

	'Form がコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
    Private MainMenu1 As System.Windows.Forms.MainMenu

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更してください。
    '    コード エディタを使って変更しないでください。
    Friend WithEvents LabelDateTime As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_末次月经 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_预产期 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_HaveDays As System.Windows.Forms.TextBox
    Friend WithEvents Txt_NeedDays As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Week As System.Windows.Forms.Label
    Friend WithEvents Txt_提示 As System.Windows.Forms.TextBox
    Friend WithEvents MenuExit As System.Windows.Forms.MenuItem
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuExit = New System.Windows.Forms.MenuItem
        Me.LabelDateTime = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Txt_末次月经 = New System.Windows.Forms.TextBox
        Me.Txt_预产期 = New System.Windows.Forms.TextBox
        Me.Txt_HaveDays = New System.Windows.Forms.TextBox
        Me.Txt_NeedDays = New System.Windows.Forms.TextBox
        Me.Txt_Week = New System.Windows.Forms.Label
        Me.Txt_提示 = New System.Windows.Forms.TextBox
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuExit)
        '
        'MenuExit
        '
        Me.MenuExit.Text = "退出"
        '
        'LabelDateTime
        '
        Me.LabelDateTime.Location = New System.Drawing.Point(3, 3)
        Me.LabelDateTime.Name = "LabelDateTime"
        Me.LabelDateTime.Size = New System.Drawing.Size(234, 17)
        Me.LabelDateTime.Text = "今天是"
        Me.LabelDateTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(3, 97)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(116, 21)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(3, 121)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(116, 21)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Text = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(3, 50)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(116, 21)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = ""
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(3, 73)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(116, 21)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.Text = ""
        '
        'Txt_末次月经
        '
        Me.Txt_末次月经.Location = New System.Drawing.Point(121, 73)
        Me.Txt_末次月经.Name = "Txt_末次月经"
        Me.Txt_末次月经.ReadOnly = True
        Me.Txt_末次月经.Size = New System.Drawing.Size(116, 21)
        Me.Txt_末次月经.TabIndex = 8
        '
        'Txt_预产期
        '
        Me.Txt_预产期.Location = New System.Drawing.Point(121, 50)
        Me.Txt_预产期.Name = "Txt_预产期"
        Me.Txt_预产期.ReadOnly = True
        Me.Txt_预产期.Size = New System.Drawing.Size(116, 21)
        Me.Txt_预产期.TabIndex = 7
        '
        'Txt_HaveDays
        '
        Me.Txt_HaveDays.Location = New System.Drawing.Point(121, 121)
        Me.Txt_HaveDays.Name = "Txt_HaveDays"
        Me.Txt_HaveDays.ReadOnly = True
        Me.Txt_HaveDays.Size = New System.Drawing.Size(116, 21)
        Me.Txt_HaveDays.TabIndex = 6
        '
        'Txt_NeedDays
        '
        Me.Txt_NeedDays.Location = New System.Drawing.Point(121, 97)
        Me.Txt_NeedDays.Name = "Txt_NeedDays"
        Me.Txt_NeedDays.ReadOnly = True
        Me.Txt_NeedDays.Size = New System.Drawing.Size(116, 21)
        Me.Txt_NeedDays.TabIndex = 5
        '
        'Txt_Week
        '
        Me.Txt_Week.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Txt_Week.Location = New System.Drawing.Point(3, 23)
        Me.Txt_Week.Name = "Txt_Week"
        Me.Txt_Week.Size = New System.Drawing.Size(234, 21)
        Me.Txt_Week.Text = ""
        Me.Txt_Week.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Txt_提示
        '
        Me.Txt_提示.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_提示.Location = New System.Drawing.Point(3, 146)
        Me.Txt_提示.Multiline = True
        Me.Txt_提示.Name = "Txt_提示"
        Me.Txt_提示.ReadOnly = True
        Me.Txt_提示.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_提示.Size = New System.Drawing.Size(234, 71)
        Me.Txt_提示.TabIndex = 10
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = "YOUR_APP_ID"
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 59
        '
        'fmToday
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.Txt_Week)
        Me.Controls.Add(Me.Txt_提示)
        Me.Controls.Add(Me.Txt_末次月经)
        Me.Controls.Add(Me.Txt_预产期)
        Me.Controls.Add(Me.Txt_HaveDays)
        Me.Controls.Add(Me.Txt_NeedDays)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LabelDateTime)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fmToday"
        Me.Text = "今日宜忌"
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
