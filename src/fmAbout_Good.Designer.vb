<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmAbout_Good
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem_Return As System.Windows.Forms.MenuItem
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem_Return = New System.Windows.Forms.MenuItem
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = ""
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(240, 268)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem_Return)
        '
        'MenuItem_Return
        '
        Me.MenuItem_Return.Text = "֧"
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = ""
        Me.CommonADView1.AppID = ""
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.RefreshInterval = 20000
        Me.CommonADView1.TabIndex = 57
        '
        'fmAbout_Good
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = ""
        Me.Text = "УƷ"
        Me.ResumeLayout(False)

    End Sub

End Class
