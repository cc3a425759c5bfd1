''' <summary>
''' Checks a pregnancy weight entry against a per-week table. On load, the table is fetched once,
''' the week list is filled with even weeks 8 to 40, and the current week is preselected from the
''' days elapsed since AppClass.StartDate. Clicking OK parses the two weights and filters the table
''' to the chosen week. If exactly one row matches, the weight change and that row's 体重之差 value are
''' written to Txt_Note.
''' </summary>
Public Class fm孕期体重监测
    Inherits System.Windows.Forms.Form
    Dim OldWeight As Decimal  '上次称重
    Dim CurrentWeight As Decimal '本次称重
    Dim dbDeltaWeight As Decimal   '为本次的与上次的重量之差
    Dim dbCurrentDeltaWeight As Decimal '为本次的与上周相同时间的重量之差
    ''' <summary>
    ''' dt is filled once in Load; dv is its DefaultView, and each OK click replaces its filter.
    ''' </summary>
    Dim dv As DataView
    Dim dt As DataTable

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub fm孕期体重监测_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dt = PubClass.GetTable(PubClass.myWeek)
        PubClass.SetTextBoxAsDigitalInput(Txt_OldWeight, "")
        PubClass.SetTextBoxAsDigitalInput(Txt_CurrentWeight, "")
        ' Only even weeks are offered: 8, 10, …, 40, 17 entries in all.
        For k As Integer = 8 To 40 Step 2
            Cbo_Week.Items.Add(k)
        Next

        ' Any exception here is swallowed and the week is left unset, which Btn_Ok_Click rejects
        ' when the text is empty.
        Try
            ' DateInterval.Day gives a plain day count; the week arguments do not affect it.
            Dim intWeek As Integer = CInt(DateDiff(DateInterval.Day, AppClass.StartDate, Now.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1))
            intWeek = AppClass.GetWeek(intWeek)
            If intWeek < 8 Or intWeek > 40 Then
                intWeek = 8
            End If
            ' Odd weeks round down to the listed even week, so 23 becomes 22.
            If intWeek Mod 2 <> 0 Then
                intWeek -= 1
                If intWeek < 8 Then
                    intWeek = 8
                End If
            End If
            Cbo_Week.Text = intWeek

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Btn_Ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        ' These are implicit String-to-Decimal conversions; blank or non-numeric text throws and
        ' ends the click with a warning.
        Try
            '分别转换成小数
            OldWeight = Txt_OldWeight.Text
            CurrentWeight = Txt_CurrentWeight.Text
        Catch ex As Exception
            MessageBox.Show("为保证监测数据的准确性，您必须把最近一次所量体重输入清楚！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        If Cbo_Week.Text = "" Then
            MessageBox.Show("为保证监测数据的准确性，您必须把最近一次所量体重及上周所测体重输入清楚！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        '建立表格记录，得到上周同时段所测得体重，并求解与上周所测体重之差
        dv = dt.DefaultView
        ' Single quotes are doubled so the week text stays a valid filter literal.
        dv.RowFilter = "周数 = '" & Replace(Cbo_Week.Text, "'", "''") & "'"
        If dv.Count = 1 Then
            ' The change is current minus old, e.g. 55.5 − 54 = 1.5. For a loss, the branch below
            ' prints old minus current, so that number stays positive.
            dbDeltaWeight = CurrentWeight - OldWeight
            dbCurrentDeltaWeight = dv.Item(0)("体重之差")

            Txt_Note.Text = "第" & Cbo_Week.Text & "周体重检查：" & vbCrLf
            If CurrentWeight - OldWeight < 0 Then
                Txt_Note.Text &= "近期体重有所变化，收集不满7日（即当天日期不是7的倍数），所以和上期体重相差" & CStr(OldWeight - CurrentWeight)
            Else
                Txt_Note.Text &= "本次所测体重与上" & " 周 " & "测体重之差为" & CStr(CurrentWeight - OldWeight)
            End If

            ' Both numbers are appended with no separator between them.
            Txt_Note.Text &= vbCrLf & "本次所测体重与上周同时段测体重之差为" & CStr(dbDeltaWeight) & "" & CStr(dbCurrentDeltaWeight) & ""
        Else
            Txt_Note.Text = "您没有上周的数据"
        End If
    End Sub

    Private Sub Btn_ReSet_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles Btn_ReSet.Click
        '数值置空
        Txt_OldWeight.Text = ""
        Txt_CurrentWeight.Text = ""
    End Sub

    Private Sub Btn_Return_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Return.Click
        '返回
        Me.Close()
    End Sub
End Class
