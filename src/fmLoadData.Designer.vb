<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmLoadData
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
        Me.Lbl_info = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Lbl_info
        '
        Me.Lbl_info.BackColor = System.Drawing.Color.SteelBlue
        Me.Lbl_info.Location = New System.Drawing.Point(1, 1)
        Me.Lbl_info.Name = "Lbl_info"
        Me.Lbl_info.Size = New System.Drawing.Size(1, 18)
        '
        'fmLoadData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(242, 20)
        Me.Controls.Add(Me.Lbl_info)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ControlBox = False
        Me.Name = "fmLoadData"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "正在读取数据"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_info As System.Windows.Forms.Label
End Class
