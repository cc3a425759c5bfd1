<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCMyDate
    Inherits System.Windows.Forms.UserControl

    'UserControl 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Cbo_Year = New System.Windows.Forms.ComboBox()
        Me.Cbo_Month = New System.Windows.Forms.ComboBox()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label一 = New System.Windows.Forms.Label()
        Me.Label二 = New System.Windows.Forms.Label()
        Me.Label日 = New System.Windows.Forms.Label()
        Me.Label六 = New System.Windows.Forms.Label()
        Me.Label五 = New System.Windows.Forms.Label()
        Me.Label三 = New System.Windows.Forms.Label()
        Me.Label四 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cbo_Year
        '
        Me.Cbo_Year.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cbo_Year.Location = New System.Drawing.Point(42, 168)
        Me.Cbo_Year.Name = "Cbo_Year"
        Me.Cbo_Year.Size = New System.Drawing.Size(58, 22)
        Me.Cbo_Year.TabIndex = 3
        '
        'Cbo_Month
        '
        Me.Cbo_Month.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cbo_Month.Location = New System.Drawing.Point(119, 168)
        Me.Cbo_Month.Name = "Cbo_Month"
        Me.Cbo_Month.Size = New System.Drawing.Size(54, 22)
        Me.Cbo_Month.TabIndex = 4
        '
        'Label300
        '
        Me.Label300.Location = New System.Drawing.Point(172, 170)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(26, 19)
        Me.Label300.Text = ""
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label一
        '
        Me.Label一.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label一.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label一.Location = New System.Drawing.Point(8, 3)
        Me.Label一.Name = "Label一"
        Me.Label一.Size = New System.Drawing.Size(33, 20)
        Me.Label一.Text = ""
        Me.Label一.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label二
        '
        Me.Label二.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label二.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label二.Location = New System.Drawing.Point(37, 3)
        Me.Label二.Name = "Label二"
        Me.Label二.Size = New System.Drawing.Size(33, 20)
        Me.Label二.Text = ""
        Me.Label二.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label日
        '
        Me.Label日.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label日.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label日.Location = New System.Drawing.Point(187, 3)
        Me.Label日.Name = "Label日"
        Me.Label日.Size = New System.Drawing.Size(33, 20)
        Me.Label日.Text = ""
        Me.Label日.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label六
        '
        Me.Label六.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label六.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label六.Location = New System.Drawing.Point(157, 3)
        Me.Label六.Name = "Label六"
        Me.Label六.Size = New System.Drawing.Size(33, 20)
        Me.Label六.Text = ""
        Me.Label六.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label五
        '
        Me.Label五.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label五.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label五.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label五.Location = New System.Drawing.Point(127, 3)
        Me.Label五.Name = "Label五"
        Me.Label五.Size = New System.Drawing.Size(33, 20)
        Me.Label五.Text = ""
        Me.Label五.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label三
        '
        Me.Label三.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label三.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label三.Location = New System.Drawing.Point(67, 3)
        Me.Label三.Name = "Label三"
        Me.Label三.Size = New System.Drawing.Size(33, 20)
        Me.Label三.Text = ""
        Me.Label三.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label四
        '
        Me.Label四.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label四.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label四.Location = New System.Drawing.Point(97, 3)
        Me.Label四.Name = "Label四"
        Me.Label四.Size = New System.Drawing.Size(33, 20)
        Me.Label四.Text = ""
        Me.Label四.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(1, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(233, 142)
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(101, 170)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(20, 19)
        Me.Label200.Text = ""
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label三)
        Me.Panel2.Controls.Add(Me.Label二)
        Me.Panel2.Controls.Add(Me.Label四)
        Me.Panel2.Controls.Add(Me.Label六)
        Me.Panel2.Controls.Add(Me.Label一)
        Me.Panel2.Controls.Add(Me.Label日)
        Me.Panel2.Controls.Add(Me.Label五)
        Me.Panel2.Location = New System.Drawing.Point(1, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(233, 27)
        '
        'UCMyDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Cbo_Month)
        Me.Controls.Add(Me.Cbo_Year)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label300)
        Me.Name = "UCMyDate"
        Me.Size = New System.Drawing.Size(236, 193)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Cbo_Year As System.Windows.Forms.ComboBox
    Friend WithEvents Cbo_Month As System.Windows.Forms.ComboBox
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label一 As System.Windows.Forms.Label
    Friend WithEvents Label二 As System.Windows.Forms.Label
    Friend WithEvents Label日 As System.Windows.Forms.Label
    Friend WithEvents Label六 As System.Windows.Forms.Label
    Friend WithEvents Label五 As System.Windows.Forms.Label
    Friend WithEvents Label三 As System.Windows.Forms.Label
    Friend WithEvents Label四 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
