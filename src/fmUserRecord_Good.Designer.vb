<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmUserRecord_Good
    Inherits System.Windows.Forms.Form

    'Windows 窗体重写 dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    '可以使用 Windows 窗体设计器修改它。  不要使用代码编辑器修改它。
    Private MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Lbl_DateTime As System.Windows.Forms.Label
    Friend WithEvents Lbl_Else As System.Windows.Forms.Label
    Friend WithEvents MenuPre As System.Windows.Forms.MenuItem
    Friend WithEvents MenuNext As System.Windows.Forms.MenuItem
    Friend WithEvents MenuReturn As System.Windows.Forms.MenuItem
    Friend WithEvents MenuIndex As System.Windows.Forms.MenuItem
    Friend WithEvents MenuFirst As System.Windows.Forms.MenuItem
    Friend WithEvents MenuEnd As System.Windows.Forms.MenuItem
    Friend WithEvents TP_Set As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Update As System.Windows.Forms.Button
    Friend WithEvents Btn_Delall As System.Windows.Forms.Button
    Friend WithEvents Btn_Del As System.Windows.Forms.Button
    Friend WithEvents Btn_Add As System.Windows.Forms.Button
    Friend WithEvents TP_Note As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Btn_Clear As System.Windows.Forms.Button
    Friend WithEvents Btn_Save As System.Windows.Forms.Button
    Friend WithEvents Txt_Note As System.Windows.Forms.TextBox
    Friend WithEvents TC_Set As System.Windows.Forms.TabControl
    Friend WithEvents Cbo_RecordList As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuFirst = New System.Windows.Forms.MenuItem()
        Me.MenuPre = New System.Windows.Forms.MenuItem()
        Me.MenuIndex = New System.Windows.Forms.MenuItem()
        Me.MenuNext = New System.Windows.Forms.MenuItem()
        Me.MenuEnd = New System.Windows.Forms.MenuItem()
        Me.MenuReturn = New System.Windows.Forms.MenuItem()
        Me.Lbl_DateTime = New System.Windows.Forms.Label()
        Me.Lbl_Else = New System.Windows.Forms.Label()
        Me.TP_Set = New System.Windows.Forms.TabPage()
        Me.Cbo_RecordList = New System.Windows.Forms.ComboBox()
        Me.Btn_Update = New System.Windows.Forms.Button() '修改按钮
        Me.Btn_Delall = New System.Windows.Forms.Button() '删除所有按钮
        Me.Btn_Del = New System.Windows.Forms.Button()
        Me.Btn_Add = New System.Windows.Forms.Button()
        Me.TP_Note = New System.Windows.Forms.TabPage()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.Btn_Clear = New System.Windows.Forms.Button()
        Me.Btn_Save = New System.Windows.Forms.Button()
        Me.Txt_Note = New System.Windows.Forms.TextBox()
        Me.TC_Set = New System.Windows.Forms.TabControl()
        Me.TP_Set.SuspendLayout()
        Me.TP_Note.SuspendLayout()
        Me.TC_Set.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuFirst)
        Me.MainMenu1.MenuItems.Add(Me.MenuPre)
        Me.MainMenu1.MenuItems.Add(Me.MenuIndex)
        Me.MainMenu1.MenuItems.Add(Me.MenuNext)
        Me.MainMenu1.MenuItems.Add(Me.MenuEnd)
        Me.MainMenu1.MenuItems.Add(Me.MenuReturn)
        '
        'MenuFirst
        '
        Me.MenuFirst.Text = "首记录(&F)"
        '
        'MenuPre
        '
        Me.MenuPre.Text = "前条记录(&U)"
        '
        'MenuIndex
        '
        Me.MenuIndex.Text = "定位记录(&S)"
        '
        'MenuNext
        '
        Me.MenuNext.Text = "下条记录"
        '
        'MenuEnd
        '
        Me.MenuEnd.Text = "末记录(&L)"
        '
        'MenuReturn
        '
        Me.MenuReturn.Text = "返回(&R)"
        '
        'Lbl_DateTime
        '
        Me.Lbl_DateTime.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Lbl_DateTime.Location = New System.Drawing.Point(3, 6)
        Me.Lbl_DateTime.Name = "Lbl_DateTime"
        Me.Lbl_DateTime.Size = New System.Drawing.Size(234, 18)
        Me.Lbl_DateTime.Text = ""
        Me.Lbl_DateTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_Else
        '
        Me.Lbl_Else.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Else.Location = New System.Drawing.Point(29, 28)
        Me.Lbl_Else.Name = "Lbl_Else"
        Me.Lbl_Else.Size = New System.Drawing.Size(194, 95)
        Me.Lbl_Else.Text = ""
        '
        'TP_Set
        '
        Me.TP_Set.BackColor = System.Drawing.Color.White
        Me.TP_Set.Controls.Add(Me.Cbo_RecordList)
        Me.TP_Set.Controls.Add(Me.Btn_Update)
        Me.TP_Set.Controls.Add(Me.Btn_Delall)
        Me.TP_Set.Controls.Add(Me.Btn_Del)
        Me.TP_Set.Controls.Add(Me.Btn_Add)
        Me.TP_Set.Location = New System.Drawing.Point(0, 0)
        Me.TP_Set.Name = "TP_Set"
        Me.TP_Set.Size = New System.Drawing.Size(232, 121)
        Me.TP_Set.Text = "设置"
        '
        'Cbo_RecordList
        '
        Me.Cbo_RecordList.Location = New System.Drawing.Point(4, 4)
        Me.Cbo_RecordList.Name = "Cbo_RecordList"
        Me.Cbo_RecordList.Size = New System.Drawing.Size(232, 22)
        Me.Cbo_RecordList.TabIndex = 11
        '
        'Btn_Update
        '
        Me.Btn_Update.Location = New System.Drawing.Point(52, 49)
        Me.Btn_Update.Name = "Btn_Update"
        Me.Btn_Update.Size = New System.Drawing.Size(136, 20)
        Me.Btn_Update.TabIndex = 10
        Me.Btn_Update.Text = "修改(&U)"
        '
        'Btn_Delall
        '
        Me.Btn_Delall.Location = New System.Drawing.Point(52, 91)
        Me.Btn_Delall.Name = "btn_Delall"
        Me.Btn_Delall.Size = New System.Drawing.Size(136, 20)
        Me.Btn_Delall.TabIndex = 9
        Me.Btn_Delall.Text = "Delall(&a)"
        '
        'Btn_Del
        '
        Me.Btn_Del.Location = New System.Drawing.Point(52, 70)
        Me.Btn_Del.Name = "Btn_Del"
        Me.Btn_Del.Size = New System.Drawing.Size(136, 20)
        Me.Btn_Del.TabIndex = 8
        Me.Btn_Del.Text = "删除(&D)"
        '
        'Btn_Add
        '
        Me.Btn_Add.Location = New System.Drawing.Point(52, 28)
        Me.Btn_Add.Name = "Btn_Add"
        Me.Btn_Add.Size = New System.Drawing.Size(136, 20)
        Me.Btn_Add.TabIndex = 7
        Me.Btn_Add.Text = ""
        '
        'TP_Note
        '
        Me.TP_Note.BackColor = System.Drawing.Color.White
        Me.TP_Note.Controls.Add(Me.Btn_Cancel)
        Me.TP_Note.Controls.Add(Me.Btn_Clear)
        Me.TP_Note.Controls.Add(Me.Btn_Save)
        Me.TP_Note.Controls.Add(Me.Txt_Note)
        Me.TP_Note.Location = New System.Drawing.Point(0, 0)
        Me.TP_Note.Name = "TP_Note"
        Me.TP_Note.Size = New System.Drawing.Size(234, 123)
        Me.TP_Note.Text = "状况" & vbCrLf & "简介"
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Btn_Cancel.Location = New System.Drawing.Point(154, 102)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(55, 19)
        Me.Btn_Cancel.TabIndex = 8
        Me.Btn_Cancel.Text = ""
        Me.Btn_Cancel.Visible = False
        '
        'Btn_Clear
        '
        Me.Btn_Clear.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Btn_Clear.Location = New System.Drawing.Point(92, 102)
        Me.Btn_Clear.Name = "Btn_Clear"
        Me.Btn_Clear.Size = New System.Drawing.Size(55, 19)
        Me.Btn_Clear.TabIndex = 7
        Me.Btn_Clear.Text = "清空(&L)"
        Me.Btn_Clear.Visible = False
        '
        'Btn_Save
        '
        Me.Btn_Save.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Btn_Save.Location = New System.Drawing.Point(30, 102)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(55, 19)
        Me.Btn_Save.TabIndex = 6
        Me.Btn_Save.Text = ""
        Me.Btn_Save.Visible = False
        '
        'Txt_Note
        '
        Me.Txt_Note.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Txt_Note.Enabled = False
        Me.Txt_Note.Location = New System.Drawing.Point(3, 2)
        Me.Txt_Note.Multiline = True
        Me.Txt_Note.Name = "Txt_Note"
        Me.Txt_Note.Size = New System.Drawing.Size(228, 98)
        Me.Txt_Note.TabIndex = 5
        '
        'TC_Set
        '
        Me.TC_Set.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TC_Set.Controls.Add(Me.TP_Note)
        Me.TC_Set.Controls.Add(Me.TP_Set)
        Me.TC_Set.Dock = System.Windows.Forms.DockStyle.None
        Me.TC_Set.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TC_Set.Location = New System.Drawing.Point(3, 120)
        Me.TC_Set.Name = "TC_Set"
        Me.TC_Set.SelectedIndex = 0
        Me.TC_Set.Size = New System.Drawing.Size(234, 148)
        Me.TC_Set.TabIndex = 4
        '
        'fmUserRecord_Good
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.TC_Set)
        Me.Controls.Add(Me.Lbl_Else)
        Me.Controls.Add(Me.Lbl_DateTime)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fmuserRecord"
        Me.Text = "用户记录"
        Me.TP_Set.ResumeLayout(False)
        Me.TP_Note.ResumeLayout(False)
        Me.TC_Set.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
