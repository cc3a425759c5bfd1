<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmHelp_Good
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

    Private MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem返回 As System.Windows.Forms.MenuItem
    Friend WithEvents Txt_Help As System.Windows.Forms.TextBox

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmHelp_Good))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem返回 = New System.Windows.Forms.MenuItem
        Me.Txt_Help = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem返回)
        '
        'MenuItem返回
        '
        Me.MenuItem返回.Text = "返回"
        '
        'Txt_Help
        '
        Me.Txt_Help.BackColor = System.Drawing.Color.White
        Me.Txt_Help.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Help.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Help.Location = New System.Drawing.Point(0, 0)
        Me.Txt_Help.Multiline = True
        Me.Txt_Help.Name = "Txt_Help"
        Me.Txt_Help.ReadOnly = True
        Me.Txt_Help.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Help.Size = New System.Drawing.Size(240, 268)
        Me.Txt_Help.TabIndex = 0
        Me.Txt_Help.Text = resources.GetString("Txt_Help.Text")
        '
        'fmHelp_Good
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Txt_Help)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fmHelp_Good"
        Me.Text = "帮助"
        Me.ResumeLayout(False)

    End Sub

End Class
