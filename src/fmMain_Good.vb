' Serves as the program's entry point and main menu form. On load it stores the working-area size
' in PubClass, picks a background picture by screen height, and reads Config.xml into a DataSet,
' copying a start date and two integers into shared AppClass fields. Each menu item opens another
' form modally and disposes it afterwards. The form opened by Menu预产期计算器 receives
' AppClass.StartDate, so it depends on Load having read the configuration first.
Imports TeleadMobileAD

Partial Public Class fmMain_Good

    Public Shared Sub Main()
        Application.Run(My.Forms.fmMain_Good)
    End Sub

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub fmMain_Good_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PubClass.ScreenHeight = CShort(Screen.PrimaryScreen.WorkingArea.Height) '记录下屏幕的高度，后面用于设置活动区的位置

        ' Only a width of exactly 480 sets myPI to 2; any other width leaves it at whatever value
        ' it already holds.
        Select Case Screen.PrimaryScreen.WorkingArea.Width
            Case 480
                PubClass.myPI = 2
        End Select

        Select Case PubClass.ScreenHeight '根据屏幕的分辨率选择使用的图片
            Case 294
                Me.PictureBox1.Image = My.Resources._320_384
            Case 588
                PictureBox1.Image = My.Resources._480_588
            Case 374
                Me.PictureBox1.Image = My.Resources._320_374
            Case 748
                Me.PictureBox1.Image = My.Resources._480_748
            ' Any height not listed falls back to the same picture as a height of 294.
            Case Else
                Me.PictureBox1.Image = My.Resources._320_384
        End Select

        Dim d As New DataSet '数据变量

        Try
            ' A missing or unreadable file throws here; the handler shows a message and leaves
            ' Load early, so the AppClass values stay unset but the form still opens.
            d.ReadXml(PubClass.CurrentDirectory & "\Config.xml")
        Catch ex As Exception
            MessageBox.Show("配置文件不存在，或缺少配置文件！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        Try
            ' Each value comes from the first row of its own table. A missing table, row or
            ' column, or text that won't convert, throws and skips the later assignments, since
            ' all three share one Try.
            AppClass.StartDate = CDate(d.Tables("Parameters").Rows(0)("Date"))
            AppClass.Val生理周期 = CInt(d.Tables("MensPeriod").Rows(0)("生理周期"))
            AppClass.Val黄体期 = CInt(d.Tables("Pregnancy").Rows(0)("黄体期"))
        Catch ex As Exception
            MessageBox.Show("配置文件配置错误！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try

    End Sub


    Private Sub Menu准备期_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu准备期.Click
        Dim p As New fm个人信息_Good
        ' ShowDialog returns when the dialog closes but does not dispose it, hence the explicit
        ' Dispose in each handler.
        Call p.ShowDialog()
        p.Dispose()
    End Sub

    Private Sub Menu妊娠期_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu妊娠期.Click
        Dim s As New fm妊娠期
        Call s.ShowDialog()
        s.Dispose()
    End Sub

    Private Sub Menu计算器_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu计算器.Click
        Dim f As New fm计算器
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub Menu胎儿大小计算器_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu胎儿大小计算器.Click
        Dim t As New fm胎儿成长表
        Call t.ShowDialog()
        t.Dispose()
    End Sub

    Private Sub Menu帮助_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu帮助.Click
        Dim d As New fmHelp_Good
        Call d.ShowDialog()
        d.Dispose()
    End Sub

    Private Sub Menu预产期计算器_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu预产期计算器.Click
        Dim y As New fmToday
        ' If Config.xml could not be read, this passes the default Date value.
        y.StartDate = AppClass.StartDate
        Call y.ShowDialog()
        y.Dispose()
    End Sub

    Private Sub Menu关于_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu关于.Click
        Dim a As New fmAbout_Good
        Call a.ShowDialog()
        a.Dispose()
    End Sub

    Private Sub Menu退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu退出.Click
        ' Closing this form ends Application.Run in Main, which ends the program.
        Me.Close()
    End Sub
End Class
