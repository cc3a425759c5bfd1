<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm选择食物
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.DataGrid食物列表 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyleOne = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridcol食物编号 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridcol食物名称 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Cbo_Class = New System.Windows.Forms.ComboBox
        Me.LblClass0 = New System.Windows.Forms.Label
        Me.Btn_return = New System.Windows.Forms.Button
        Me.Btn_add = New System.Windows.Forms.Button
        Me.Txt_code = New System.Windows.Forms.TextBox
        Me.Txt_weight = New System.Windows.Forms.TextBox
        Me.LblWeight0 = New System.Windows.Forms.Label
        Me.LblName0 = New System.Windows.Forms.Label
        Me.LblCode = New System.Windows.Forms.Label
        Me.TabControlSelectType = New System.Windows.Forms.TabControl
        Me.TabPage种类 = New System.Windows.Forms.TabPage
        Me.TabPage名称 = New System.Windows.Forms.TabPage
        Me.Txt_食物名称 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage编号 = New System.Windows.Forms.TabPage
        Me.Btn_select = New System.Windows.Forms.Button
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.TabControlSelectType.SuspendLayout()
        Me.TabPage种类.SuspendLayout()
        Me.TabPage名称.SuspendLayout()
        Me.TabPage编号.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid食物列表
        '
        Me.DataGrid食物列表.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid食物列表.BackgroundColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me.DataGrid食物列表.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.DataGrid食物列表.Location = New System.Drawing.Point(3, 103)
        Me.DataGrid食物列表.Name = "DataGrid食物列表"
        Me.DataGrid食物列表.SelectionBackColor = System.Drawing.Color.Green
        Me.DataGrid食物列表.Size = New System.Drawing.Size(234, 88)
        Me.DataGrid食物列表.TabIndex = 48
        Me.DataGrid食物列表.TableStyles.Add(Me.DataGridTableStyleOne)
        '
        'DataGridTableStyleOne
        '
        Me.DataGridTableStyleOne.GridColumnStyles.Add(Me.DataGridcol食物编号)
        Me.DataGridTableStyleOne.GridColumnStyles.Add(Me.DataGridcol食物名称)
        '
        'DataGridcol食物编号
        '
        Me.DataGridcol食物编号.Format = ""
        Me.DataGridcol食物编号.HeaderText = "食物编号"
        Me.DataGridcol食物编号.Width = 60
        '
        'DataGridcol食物名称
        '
        Me.DataGridcol食物名称.Format = ""
        Me.DataGridcol食物名称.HeaderText = "食物名称"
        Me.DataGridcol食物名称.Width = 200
        '
        'Cbo_Class
        '
        Me.Cbo_Class.Items.Add("第1类")
        Me.Cbo_Class.Items.Add("第2类")
        Me.Cbo_Class.Items.Add("第3类")
        Me.Cbo_Class.Items.Add("第4类")
        Me.Cbo_Class.Items.Add("第5类")
        Me.Cbo_Class.Items.Add("第6类")
        Me.Cbo_Class.Items.Add("第7类")
        Me.Cbo_Class.Items.Add("第8类")
        Me.Cbo_Class.Items.Add("第9类")
        Me.Cbo_Class.Items.Add("第10类")
        Me.Cbo_Class.Items.Add("第11类")
        Me.Cbo_Class.Items.Add("第12类")
        Me.Cbo_Class.Items.Add("第13类")
        Me.Cbo_Class.Items.Add("第14类")
        Me.Cbo_Class.Items.Add("第15类")
        Me.Cbo_Class.Items.Add("第16类")
        Me.Cbo_Class.Items.Add("第17类")
        Me.Cbo_Class.Items.Add("第18类")
        Me.Cbo_Class.Items.Add("第19类")
        Me.Cbo_Class.Items.Add("第20类")
        Me.Cbo_Class.Location = New System.Drawing.Point(39, 3)
        Me.Cbo_Class.Name = "Cbo_Class"
        Me.Cbo_Class.Size = New System.Drawing.Size(193, 22)
        Me.Cbo_Class.TabIndex = 47
        '
        'LblClass0
        '
        Me.LblClass0.Location = New System.Drawing.Point(2, 5)
        Me.LblClass0.Name = "LblClass0"
        Me.LblClass0.Size = New System.Drawing.Size(52, 19)
        Me.LblClass0.Text = "种类："
        '
        'Btn_return
        '
        Me.Btn_return.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_return.Location = New System.Drawing.Point(136, 194)
        Me.Btn_return.Name = "Btn_return"
        Me.Btn_return.Size = New System.Drawing.Size(72, 23)
        Me.Btn_return.TabIndex = 46
        Me.Btn_return.Text = "返回"
        '
        'Btn_add
        '
        Me.Btn_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_add.Location = New System.Drawing.Point(32, 194)
        Me.Btn_add.Name = "Btn_add"
        Me.Btn_add.Size = New System.Drawing.Size(72, 23)
        Me.Btn_add.TabIndex = 45
        Me.Btn_add.Text = "添加"
        '
        'Txt_code
        '
        Me.Txt_code.Location = New System.Drawing.Point(102, 3)
        Me.Txt_code.Name = "Txt_code"
        Me.Txt_code.Size = New System.Drawing.Size(96, 21)
        Me.Txt_code.TabIndex = 43
        '
        'Txt_weight
        '
        Me.Txt_weight.Location = New System.Drawing.Point(158, 61)
        Me.Txt_weight.Name = "Txt_weight"
        Me.Txt_weight.Size = New System.Drawing.Size(76, 21)
        Me.Txt_weight.TabIndex = 44
        '
        'LblWeight0
        '
        Me.LblWeight0.Location = New System.Drawing.Point(93, 63)
        Me.LblWeight0.Name = "LblWeight0"
        Me.LblWeight0.Size = New System.Drawing.Size(76, 19)
        Me.LblWeight0.Text = "重量(克)："
        '
        'LblName0
        '
        Me.LblName0.Location = New System.Drawing.Point(5, 87)
        Me.LblName0.Name = "LblName0"
        Me.LblName0.Size = New System.Drawing.Size(82, 19)
        Me.LblName0.Text = "查询结果："
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(34, 5)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(83, 19)
        Me.LblCode.Text = "食物编号："
        '
        'TabControlSelectType
        '
        Me.TabControlSelectType.Controls.Add(Me.TabPage种类)
        Me.TabControlSelectType.Controls.Add(Me.TabPage名称)
        Me.TabControlSelectType.Controls.Add(Me.TabPage编号)
        Me.TabControlSelectType.Dock = System.Windows.Forms.DockStyle.None
        Me.TabControlSelectType.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TabControlSelectType.Location = New System.Drawing.Point(3, 3)
        Me.TabControlSelectType.Name = "TabControlSelectType"
        Me.TabControlSelectType.SelectedIndex = 0
        Me.TabControlSelectType.Size = New System.Drawing.Size(234, 55)
        Me.TabControlSelectType.TabIndex = 53
        '
        'TabPage种类
        '
        Me.TabPage种类.Controls.Add(Me.Cbo_Class)
        Me.TabPage种类.Controls.Add(Me.LblClass0)
        Me.TabPage种类.Location = New System.Drawing.Point(0, 0)
        Me.TabPage种类.Name = "TabPage种类"
        Me.TabPage种类.Size = New System.Drawing.Size(234, 28)
        Me.TabPage种类.Text = "食物种类"
        '
        'TabPage名称
        '
        Me.TabPage名称.Controls.Add(Me.Txt_食物名称)
        Me.TabPage名称.Controls.Add(Me.Label1)
        Me.TabPage名称.Location = New System.Drawing.Point(0, 0)
        Me.TabPage名称.Name = "TabPage名称"
        Me.TabPage名称.Size = New System.Drawing.Size(234, 28)
        Me.TabPage名称.Text = "食物名称"
        '
        'Txt_食物名称
        '
        Me.Txt_食物名称.Location = New System.Drawing.Point(71, 3)
        Me.Txt_食物名称.Name = "Txt_食物名称"
        Me.Txt_食物名称.Size = New System.Drawing.Size(157, 21)
        Me.Txt_食物名称.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(7, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 19)
        Me.Label1.Text = "食物名称："
        '
        'TabPage编号
        '
        Me.TabPage编号.Controls.Add(Me.Txt_code)
        Me.TabPage编号.Controls.Add(Me.LblCode)
        Me.TabPage编号.Location = New System.Drawing.Point(0, 0)
        Me.TabPage编号.Name = "TabPage编号"
        Me.TabPage编号.Size = New System.Drawing.Size(234, 28)
        Me.TabPage编号.Text = "食物编号"
        '
        'Btn_select
        '
        Me.Btn_select.Location = New System.Drawing.Point(3, 61)
        Me.Btn_select.Name = "Btn_select"
        Me.Btn_select.Size = New System.Drawing.Size(81, 23)
        Me.Btn_select.TabIndex = 54
        Me.Btn_select.Text = "查询"
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = "YOUR_AD_APP_ID"
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 56
        '
        'fm选择食物
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.DataGrid食物列表)
        Me.Controls.Add(Me.LblName0)
        Me.Controls.Add(Me.Txt_weight)
        Me.Controls.Add(Me.Btn_select)
        Me.Controls.Add(Me.LblWeight0)
        Me.Controls.Add(Me.TabControlSelectType)
        Me.Controls.Add(Me.Btn_return)
        Me.Controls.Add(Me.Btn_add)
        Me.Menu = Me.mainMenu1
        Me.Name = "fm选择食物"
        Me.Text = "选择食物"
        Me.TabControlSelectType.ResumeLayout(False)
        Me.TabPage种类.ResumeLayout(False)
        Me.TabPage名称.ResumeLayout(False)
        Me.TabPage编号.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGrid食物列表 As System.Windows.Forms.DataGrid
    Friend WithEvents Cbo_Class As System.Windows.Forms.ComboBox
    Friend WithEvents LblClass0 As System.Windows.Forms.Label
    Friend WithEvents Btn_return As System.Windows.Forms.Button
    Friend WithEvents Btn_add As System.Windows.Forms.Button
    Friend WithEvents Txt_code As System.Windows.Forms.TextBox
    Friend WithEvents Txt_weight As System.Windows.Forms.TextBox
    Friend WithEvents LblWeight0 As System.Windows.Forms.Label
    Friend WithEvents LblName0 As System.Windows.Forms.Label
    Friend WithEvents LblCode As System.Windows.Forms.Label
    Friend WithEvents TabControlSelectType As System.Windows.Forms.TabControl
    Friend WithEvents TabPage编号 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage名称 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage种类 As System.Windows.Forms.TabPage
    Friend WithEvents Txt_食物名称 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_select As System.Windows.Forms.Button
    Friend WithEvents DataGridTableStyleOne As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridcol食物编号 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridcol食物名称 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView
End Class
