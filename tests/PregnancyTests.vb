Imports System.IO

Public Class PregnancyTests
    Implements IDisposable

    ''' <summary>
    ''' PubClass.CurrentDirectory and AppClass.StartDate are shared state. Their values are captured
    ''' here each time xUnit constructs the class for a test.
    ''' </summary>
    Private ReadOnly programDirectory As String = PubClass.CurrentDirectory
    Private ReadOnly startDate As Date = AppClass.StartDate

    ''' <summary>
    ''' Runs after every test and restores both captured values, so a test that sets
    ''' AppClass.StartDate (as WeightMonitor does) cannot leak it into the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        PubClass.CurrentDirectory = programDirectory
        AppClass.StartDate = startDate
    End Sub

    <Fact>
    Public Sub TodayShowsWeekDueDateDaysAndTip()
        Dim form As New fmToday With {.StartDate = Now.Date.AddDays(-140)}
        form.Show()
        Dim due = AppClass.Get预产期(form.StartDate)
        Assert.Equal("今天是" & Now.Year & "年" & Now.Month & "月" & Now.Day & "日", form.LabelDateTime.Text)
        ' 140 days back is exactly 20 weeks, so the week label, the days label and the tip for
        ' week 20, day 140 all agree.
        Assert.Equal("您即将足月第20周", form.Txt_Week.Text)
        Assert.Equal(due.Year & "年" & due.Month & "月" & due.Day & "日" & AppClass.Get星座(due), form.Txt_预产期.Text)
        Assert.Equal("140 天", form.Txt_HaveDays.Text)
        Assert.Equal("距离满产期还有 " & DateDiff(DateInterval.Day, Now, due) & " 天", form.Txt_NeedDays.Text)
        Assert.Equal(AppClass.get提示(20, 140), form.Txt_提示.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub TodayRefusesAStartWhoseDueDateHasPassed()
        ' 400 days back puts the due date, nine months and seven days after the start, already in
        ' the past, so showing the form only raises the refusal dialog.
        Dim form As New fmToday With {.StartDate = Now.Date.AddDays(-400)}
        Dim d = Dialogs.Answer(Sub() form.ShowDialog(), Sub(f) Return)
        Assert.Equal({"fmToday", "开始日期不能晚于预产期。"}, d.Texts)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub DueDateWeekAndStarSignRules()
        ' Each expected date is the start plus nine months plus seven days: Feb 28 becomes Nov 28
        ' and then Dec 5, and May 10 becomes Feb 10 and then Feb 17 of the next year.
        Assert.Equal(#12/5/2023#, AppClass.Get预产期(#2/28/2023#))
        Assert.Equal(#12/8/2023#, AppClass.Get预产期(#3/1/2023#))
        Assert.Equal(#2/17/2024#, AppClass.Get预产期(#5/10/2023#))
        ' Weeks round up: 14 days is week 2, but one more day makes week 3.
        Assert.Equal({0, 2, 3}, {AppClass.GetWeek(0), AppClass.GetWeek(14), AppClass.GetWeek(15)})
        Assert.Equal({"摩羯座", "水瓶座", "金牛座"}, {AppClass.Get星座(#1/5/2024#), AppClass.Get星座(#1/20/2024#), AppClass.Get星座(#5/5/2027#)})
        Assert.Null(AppClass.get提示(41, 287))
        Assert.StartsWith("您已经度过20天了", AppClass.get提示(3, 20))
        ' The index changes between Dec 21 (11) and Dec 30 (12), and early January keeps index 12.
        Assert.Equal(New Short() {1, 7, 11, 12, 12}, {AppClass.XingZuoPanDuan(#1/25/1990#), AppClass.XingZuoPanDuan(#8/10/2026#),
                                                     AppClass.XingZuoPanDuan(#12/21/2001#), AppClass.XingZuoPanDuan(#12/30/1985#), AppClass.XingZuoPanDuan(#1/5/2027#)})
    End Sub

    <Fact>
    Public Sub TrimesterRangesAreCentred()
        Dim form As New fm孕期划分 With {.StartDate = #7/28/2026#}
        form.Show()
        ' For a 7/28 start, the middle stage begins 84 days (12 weeks) later and the late stage
        ' 189 days (27 weeks) later, and the late stage ends on the due date.
        Assert.Equal("2026.7.29 ~ 2026.10.19", form.Txt_妊娠早期.Text)
        Assert.Equal("2026.10.20 ~ 2027.2.1", form.Txt_妊娠中期.Text)
        Assert.Equal("2027.2.2 ~ 2027.5.5", form.Txt_妊娠晚期.Text)
        Assert.InRange(form.Label1.Top + form.Btn_Return.Bottom - form.ClientSize.Height, -1, 1)
        Assert.Equal(form.ClientSize.Height - 48, form.CommonADView1.Top)
        form.Close()
    End Sub

    ''' <summary>
    ''' The start date is set before the form is built because fm孕期体重监测 takes its week from
    ''' AppClass.StartDate, not from a property.
    ''' </summary>
    Private Shared Function WeightMonitor(ByVal daysGone As Integer) As fm孕期体重监测
        AppClass.StartDate = Now.Date.AddDays(-daysGone)
        Dim form As New fm孕期体重监测
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub WeightMonitorComparesWithTheWeeksReference()
        Dim form = WeightMonitor(20 * 7)
        Assert.Equal("20", form.Cbo_Week.Text)
        form.Txt_OldWeight.Text = "120"
        form.Txt_CurrentWeight.Text = "118"
        form.Btn_Ok.PerformClick()
        Assert.StartsWith("第20周体重检查：", form.Txt_Note.Text)
        Assert.Contains("相差2", form.Txt_Note.Text)
        Assert.EndsWith("之差为-20.8", form.Txt_Note.Text)

        form.Txt_CurrentWeight.Text = ""
        ' With the current weight empty, clicking OK shows a single notice instead of writing a
        ' note.
        Dim d = Dialogs.Answer(Sub() form.Btn_Ok.PerformClick())
        Assert.StartsWith("为保证监测数据的准确性", d.Texts.Single())
        form.Close()
    End Sub

    <Fact>
    Public Sub WeightMonitorDerivesAnEvenWeekFromTheStartDate()
        Dim weeks As New List(Of String)
        ' 155 days would be week 23 if counted as GetWeek counts, yet the box shows 22; both the
        ' 3-day start and the 400-day start fall back to week 8.
        For Each days In {22 * 7 + 1, 3, 400}
            Dim form = WeightMonitor(days)
            weeks.Add(form.Cbo_Week.Text)
            form.Close()
        Next
        Assert.Equal({"22", "8", "8"}, weeks)
    End Sub

    <Fact>
    Public Sub GrowthTableShowsTheWeekTableInThreeColumns()
        Dim form As New fm胎儿成长表
        form.Show()
        Dim table = CType(form.DataGrid1.DataSource, DataTable)
        Assert.Equal(33, table.Rows.Count)
        Assert.Equal({"第20周", "25.6厘米", "300克"}, table.Rows(12).ItemArray)
        Dim columns = form.DataGrid1.TableStyles(0).GridColumnStyles
        Assert.Equal({"描述", "VerticalGridLines", "HeaderBackColor"}, columns.Cast(Of DataGridColumnStyle).Select(Function(c) c.MappingName))
        Assert.All(columns.Cast(Of DataGridColumnStyle), Sub(c) Assert.Equal(72, c.Width))
        form.Close()
    End Sub
End Class
