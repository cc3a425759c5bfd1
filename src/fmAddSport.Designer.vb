<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmAddSport
    Inherits System.Windows.Forms.Form

    '窗体重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents ListViewClass As System.Windows.Forms.ListView
    Friend WithEvents 运动类型 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents MenuItem_OK As System.Windows.Forms.MenuItem

    '注意:  以下过程是 Windows Form 设计器所必需的
    '可以使用 Windows Form 设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem_Return = New System.Windows.Forms.MenuItem
        Me.MenuItem_OK = New System.Windows.Forms.MenuItem
        Me.ListViewClass = New System.Windows.Forms.ListView
        Me.运动类型 = New System.Windows.Forms.ColumnHeader
        Me.ID = New System.Windows.Forms.ColumnHeader
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem_Return)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem_OK)
        '
        'MenuItem_Return
        '
        Me.MenuItem_Return.Text = "返回"
        '
        'MenuItem_OK
        '
        Me.MenuItem_OK.Enabled = False
        Me.MenuItem_OK.Text = "完成"
        '
        'ListViewClass
        '
        Me.ListViewClass.Columns.Add(Me.运动类型)
        Me.ListViewClass.Columns.Add(Me.ID)
        Me.ListViewClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewClass.Font = New System.Drawing.Font("Choc", 12.0!, System.Drawing.FontStyle.Regular)
        Me.ListViewClass.FullRowSelect = True
        Me.ListViewClass.Location = New System.Drawing.Point(0, 0)
        Me.ListViewClass.Name = "ListViewClass"
        Me.ListViewClass.Size = New System.Drawing.Size(240, 268)
        Me.ListViewClass.TabIndex = 54
        Me.ListViewClass.View = System.Windows.Forms.View.Details
        '
        '运动类型
        '
        Me.运动类型.Text = "运动类型"
        Me.运动类型.Width = 233
        '
        'ID
        '
        Me.ID.Text = "ID"
        Me.ID.Width = 0
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid1.Font = New System.Drawing.Font("Choc", 10.0!, System.Drawing.FontStyle.Regular)
        Me.DataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid1.Name = "运动类型"
        Me.DataGrid1.Size = New System.Drawing.Size(240, 268)
        Me.DataGrid1.TabIndex = 55
        Me.DataGrid1.Visible = False
        '
        'fmAddSport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.ListViewClass)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "ss请选择运动方式???"
        Me.Text = "请选择审批方式"
        Me.ResumeLayout(False)

    End Sub

End Class
