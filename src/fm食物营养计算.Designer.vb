<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm食物营养计算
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
        Me.bt_del = New System.Windows.Forms.Button
        Me.LblName0 = New System.Windows.Forms.Label
        Me.ListView食物 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.热量 = New System.Windows.Forms.ColumnHeader
        Me.糖 = New System.Windows.Forms.ColumnHeader
        Me.蛋白质 = New System.Windows.Forms.ColumnHeader
        Me.脂肪 = New System.Windows.Forms.ColumnHeader
        Me.Btn_add = New System.Windows.Forms.Button
        Me.Txt_脂肪 = New System.Windows.Forms.TextBox
        Me.Txt_蛋白 = New System.Windows.Forms.TextBox
        Me.Txt_糖类 = New System.Windows.Forms.TextBox
        Me.txt_热量 = New System.Windows.Forms.TextBox
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem_Return)
        '
        'MenuItem_Return
        '
        Me.MenuItem_Return.Text = ""
        '
        'bt_del
        '
        Me.bt_del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bt_del.Location = New System.Drawing.Point(136, 194)
        Me.bt_del.Name = "bt_del"
        Me.bt_del.Size = New System.Drawing.Size(72, 23)
        Me.bt_del.TabIndex = 37
        Me.bt_del.Text = ""
        '
        'LblName0
        '
        Me.LblName0.Location = New System.Drawing.Point(3, 3)
        Me.LblName0.Name = "LblName0"
        Me.LblName0.Size = New System.Drawing.Size(82, 19)
        Me.LblName0.Text = ""
        '
        'ListView食物
        '
        Me.ListView食物.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView食物.Columns.Add(Me.ColumnHeader1)
        Me.ListView食物.Columns.Add(Me.ColumnHeader2)
        Me.ListView食物.Columns.Add(Me.热量)
        Me.ListView食物.Columns.Add(Me.糖)
        Me.ListView食物.Columns.Add(Me.蛋白质)
        Me.ListView食物.Columns.Add(Me.脂肪)
        Me.ListView食物.FullRowSelect = True
        Me.ListView食物.Location = New System.Drawing.Point(3, 20)
        Me.ListView食物.Name = "ListView食物"
        Me.ListView食物.Size = New System.Drawing.Size(234, 123)
        Me.ListView食物.TabIndex = 36
        Me.ListView食物.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 165
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = ""
        Me.ColumnHeader2.Width = 60
        '
        '热量
        '
        Me.热量.Text = ""
        Me.热量.Width = 0
        '
        '糖
        '
        Me.糖.Text = ""
        Me.糖.Width = 0
        '
        '蛋白质
        '
        Me.蛋白质.Text = ""
        Me.蛋白质.Width = 0
        '
        '脂肪
        '
        Me.脂肪.Text = ""
        Me.脂肪.Width = 0
        '
        'Btn_add
        '
        Me.Btn_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_add.Location = New System.Drawing.Point(32, 194)
        Me.Btn_add.Name = "Btn_add"
        Me.Btn_add.Size = New System.Drawing.Size(72, 23)
        Me.Btn_add.TabIndex = 35
        Me.Btn_add.Text = ""
        '
        'Txt_脂肪
        '
        Me.Txt_脂肪.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_脂肪.Location = New System.Drawing.Point(121, 170)
        Me.Txt_脂肪.Name = "Txt_脂肪"
        Me.Txt_脂肪.ReadOnly = True
        Me.Txt_脂肪.Size = New System.Drawing.Size(116, 21)
        Me.Txt_脂肪.TabIndex = 34
        Me.Txt_脂肪.Text = ""
        '
        'Txt_蛋白
        '
        Me.Txt_蛋白.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_蛋白.Location = New System.Drawing.Point(3, 170)
        Me.Txt_蛋白.Name = "Txt_蛋白"
        Me.Txt_蛋白.ReadOnly = True
        Me.Txt_蛋白.Size = New System.Drawing.Size(116, 21)
        Me.Txt_蛋白.TabIndex = 33
        Me.Txt_蛋白.Text = ""
        '
        'Txt_糖类
        '
        Me.Txt_糖类.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_糖类.Location = New System.Drawing.Point(121, 146)
        Me.Txt_糖类.Name = "Txt_糖类"
        Me.Txt_糖类.ReadOnly = True
        Me.Txt_糖类.Size = New System.Drawing.Size(116, 21)
        Me.Txt_糖类.TabIndex = 32
        Me.Txt_糖类.Text = ""
        '
        'txt_热量
        '
        Me.txt_热量.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_热量.Location = New System.Drawing.Point(3, 146)
        Me.txt_热量.Name = "txt_热量"
        Me.txt_热量.ReadOnly = True
        Me.txt_热量.Size = New System.Drawing.Size(116, 21)
        Me.txt_热量.TabIndex = 31
        Me.txt_热量.Text = ""
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.AppID = "YOUR_AD_ID"
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 44
        '
        'fm食物营养计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.bt_del)
        Me.Controls.Add(Me.ListView食物)
        Me.Controls.Add(Me.Btn_add)
        Me.Controls.Add(Me.Txt_脂肪)
        Me.Controls.Add(Me.Txt_蛋白)
        Me.Controls.Add(Me.Txt_糖类)
        Me.Controls.Add(Me.txt_热量)
        Me.Controls.Add(Me.LblName0)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "fm食物营养计算"
        Me.Text = ""
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents bt_del As System.Windows.Forms.Button
    Friend WithEvents LblName0 As System.Windows.Forms.Label
    Friend WithEvents ListView食物 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 热量 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 糖 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 蛋白质 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 脂肪 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Btn_add As System.Windows.Forms.Button
    Friend WithEvents Txt_脂肪 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_蛋白 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_糖类 As System.Windows.Forms.TextBox
    Friend WithEvents txt_热量 As System.Windows.Forms.TextBox
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView

End Class
