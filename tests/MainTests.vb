Imports System.IO

Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' This is captured before any test changes the folder, and Dispose restores it for later
    ''' tests.
    ''' </summary>
    Private ReadOnly programDirectory As String = PubClass.CurrentDirectory

    Public Sub Dispose() Implements IDisposable.Dispose
        PubClass.CurrentDirectory = programDirectory
    End Sub

    <Fact>
    Public Sub MainWindowReadsConfigIntoAppClass()
        Dim main As New fmMain_Good
        main.Show()
        ' These values come from the Config.xml in the program folder.
        Assert.Equal(#7/28/2026#, AppClass.StartDate)
        Assert.Equal(28, AppClass.Val生理周期)
        Assert.Equal(14, AppClass.Val黄体期)
        Assert.NotNull(main.PictureBox1.Image)
        main.Close()
    End Sub

    <Fact>
    Public Sub MissingOrBadConfigShowsItsMessageAndTheWindowStillOpens()
        ' An empty temp folder has no Config.xml.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        PubClass.CurrentDirectory = folder
        Dim main As New fmMain_Good
        Dim d = Dialogs.Answer(Sub() main.Show())
        Assert.Equal("配置文件不存在，或缺少配置文件！", d.Texts(0))
        Assert.True(main.Visible)
        main.Close()

        ' A Date that cannot be read gives the second message instead.
        File.WriteAllText(Path.Combine(folder, "Config.xml"), "<Config><Parameters><Date>x</Date></Parameters></Config>")
        main = New fmMain_Good
        d = Dialogs.Answer(Sub() main.Show())
        Assert.Equal("配置文件配置错误！", d.Texts(0))
        main.Close()
    End Sub

    <Fact>
    Public Sub MenusOpenTheirFormsAndExitCloses()
        Dim main As New fmMain_Good
        main.Show()
        Dim opened As New List(Of String)
        For Each item In {main.Menu准备期, main.Menu妊娠期, main.Menu计算器, main.Menu胎儿大小计算器, main.Menu帮助, main.Menu预产期计算器, main.Menu关于}
            ' Each menu opens a modal form; with no answers queued, Dialogs closes it and records
            ' its type name.
            opened.AddRange(Dialogs.Answer(Sub() item.PerformClick()).Texts)
        Next
        ' Menu预产期计算器 opens fmToday, the same form that Btn_今日 opens in fm妊娠期.
        Assert.Equal({"fm个人信息_Good", "fm妊娠期", "fm计算器", "fm胎儿成长表", "fmHelp_Good", "fmToday", "fmAbout_Good"}, opened)
        main.Menu退出.PerformClick()
        ' Menu退出 leaves the main form disposed, not only hidden.
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub HubButtonsOpenTheirForms()
        Dim opened As New List(Of String)
        Dim calculators As New fm计算器
        calculators.Show()
        For Each button In {calculators.Btn_体重指数, calculators.Btn_体脂率, calculators.Btn_食物营养, calculators.Btn_运动耗能}
            opened.AddRange(Dialogs.Answer(Sub() button.PerformClick()).Texts)
        Next
        Dim pregnancy As New fm妊娠期
        pregnancy.Show()
        For Each button In {pregnancy.Btn_今日, pregnancy.Btn_孕期划分, pregnancy.Btn_孕期记录, pregnancy.Btn_孕期体重}
            opened.AddRange(Dialogs.Answer(Sub() button.PerformClick()).Texts)
        Next
        Dim preparation As New fm个人信息_Good
        preparation.Show()
        opened.AddRange(Dialogs.Answer(Sub() preparation.Btn_他她迷.PerformClick()).Texts)
        Assert.Equal({"fm体重指数计算", "fm体脂率计算", "fm食物营养计算", "fm运动耗能",
                      "fmToday", "fm孕期划分", "fmUserRecord_Good", "fm孕期体重监测", "fm他她迷"}, opened)
        calculators.Close()
        pregnancy.Close()
        preparation.Close()
    End Sub

    <Fact>
    Public Sub HelpTextLoadsFromTheFormResources()
        Dim help As New fmHelp_Good
        ' No Show is needed, because the text is already there right after construction.
        Assert.Contains("帮助", help.Txt_Help.Text)
        Assert.Contains("Config.xml", help.Txt_Help.Text)
    End Sub

    <Fact>
    Public Sub CalendarMarksPeriodAndOvulationDays()
        ' These are set directly because this test does not load Config.xml.
        AppClass.Val生理周期 = 28
        AppClass.Val黄体期 = 14
        Dim form As New fm个人信息_Good
        form.Show()
        ' The picker's ValueChanged stores the date in AppClass.StartDate.
        form.DTP_StartDate.Value = #7/28/2026#
        Assert.Equal(#7/28/2026#, AppClass.StartDate)
        Dim calendar = form.UCMyDate1
        calendar.Cbo_Year.Text = "2026"
        calendar.Cbo_Month.Text = "12"
        form.Rdo_经期.Checked = True
        ' The 15th is 140 days after the start, five whole 28-day cycles, so its remainder is 0.
        Assert.Equal({"15"}, MarkedDays(calendar))
        form.Rdo_排卵日.Checked = True
        ' Cycle day 28 − 14 = 14 falls on the 1st, 126 days after the start, and on the 29th, 154
        ' days after it.
        Assert.Equal({"1", "29"}, MarkedDays(calendar))

        ' A new month clears the marks and the choice; checking again marks that month.
        calendar.Cbo_Month.Text = "11"
        Assert.False(form.Rdo_排卵日.Checked)
        Assert.Empty(MarkedDays(calendar))
        form.Rdo_经期.Checked = True
        ' The 17th is 112 days after the start, four whole cycles.
        Assert.Equal({"17"}, MarkedDays(calendar))

        ' Days before the start date count back through the cycle too.
        form.DTP_StartDate.Value = #1/20/2027#
        ' Changing the date cleared the choice, so it is checked again.
        form.Rdo_经期.Checked = True
        ' The 25th lies 56 days before the new start, and -56 Mod 28 is 0.
        Assert.Equal({"25"}, MarkedDays(calendar))
        form.Close()
    End Sub

    Private Shared Function MarkedDays(ByVal calendar As UCMyDate) As String()
        ' Day cells are the labelled controls of Panel1, and any colour but white counts as
        ' marked.
        Return calendar.Panel1.Controls.Cast(Of Control)().
            Where(Function(c) c.Text <> "" AndAlso c.BackColor <> Color.White).Select(Function(c) c.Text).ToArray()
    End Function

    <Fact>
    Public Sub BoyOrGirlChartAnswersFromItsData()
        Dim form As New fm他她迷
        form.Show()
        ' No year has been chosen yet, so the click only shows a message.
        Dim d = Dialogs.Answer(Sub() form.Btn_Result.PerformClick())
        Assert.Equal("请选择你要查的他或她的出生年月的年份！", d.Texts.Single())
        Assert.False(form.LabelSex.Visible)

        For Each age In {25, 26}
            form.Cbo_Age.SelectedItem = age
            form.Cbo_month.SelectedItem = 3
            form.Btn_Result.PerformClick()
            ' The expected answer is the fourth "/" field of line age − 18 of the BoyGirl data, so
            ' the test follows the data file rather than fixed answers.
            Dim answer = PubClass.myBoyGirl(age - 18).Split("/"c)(3)
            Assert.True(form.LabelSex.Visible)
            ' A value of 男 expects the label text, and any other value expects an empty label.
            Assert.Equal(If(answer = "男", "你的他或她是", ""), form.LabelSex.Text)
        Next
        form.Close()
    End Sub
End Class
