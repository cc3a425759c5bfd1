Public Class UCMyDate

    Private DayLabel As Label

    Public Sub New()

        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。

        Dim General_X As Integer
        Dim General_Y As Integer '創建的坐標計數

        For i = 1901 To 2100
            cbo_Year.Items.Add(i)
        Next i

        For I = 1 To 12

            cbo_Month.Items.Add(I)

        Next I

        General_X = 3
        General_Y = 3

        For II = 0 To 41

            ' A new row starts every 7 cells. At II = 7, the cell sits at (3, 26).
            If II Mod 7 = 0 And Not II = 0 Then
                General_X = 3
                General_Y = General_Y + 23
            End If

            '創建日Label
            DayLabel = New Label
            DayLabel.Name = "Label" & CStr(II) '創建Label的Name屬性
            DayLabel.Width = 30
            DayLabel.Height = 21
            DayLabel.BackColor = Color.White
            DayLabel.Location = New Point(General_X, General_Y)
            Panel1.Controls.Add(DayLabel)
            General_X = General_X + 32

        Next II

        ' Year is set before month, so the year handler exits while the month is still empty, and
        ' setting the month then draws the grid once.
        cbo_Year.Text = Now.Year
        cbo_Month.Text = Now.Month

    End Sub

    Private Sub cbo_Year_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Year.SelectedIndexChanged

        If cbo_Month.Text = "" Or Cbo_Year.Text = "" Then Exit Sub

        GetMonthDate(CInt(cbo_Year.Text), cbo_Month.Text)

    End Sub


    Private Sub cbo_Month_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Month.SelectedIndexChanged

        If cbo_Month.Text = "" Or cbo_Year.Text = "" Then Exit Sub

        GetMonthDate(CInt(cbo_Year.Text), cbo_Month.Text)

    End Sub

    ''' <summary>
    ''' Callers dereference the result directly, so the names Label0 to Label41 created in New must
    ''' exist.
    ''' </summary>
    Public Function GetControlFromName(ByVal ControlName As String) As Label

        Dim Cont As Control
        For Each Cont In Me.Panel1.Controls 'For...Each 陳述式會列舉特定集合中的每一個項目，這是憋著咧起在Panel1上的控件集合中依次循環一下

            '如果集合的 Name 屬性值正是我們所要的
            If Cont.Name = ControlName Then

                Return Cont  '返回它

            End If

        Next

        ''如未曾找到集合項中的Name值:返回空值
        Return Nothing

    End Function

    Public Function GetControlFromText(ByVal ControlName As String) As Label


        Dim Cont As Control

        For Each Cont In Panel1.Controls '遍歷控件集合

            '集合的 Text 屬性值與參數匹配
            If Cont.Text = ControlName Then

                Return Cont

            End If
        Next

        Return Nothing

    End Function

    Public Sub GetMonthDate(ByVal Year As Integer, ByVal month As Integer)

        '創建一個日期 July 14, 2007
        Dim FirstCell As Integer
        Dim MyDate As DateTime = CDate(CStr(Year) & "-" & month & "-1")   '獲得相應的年月相匹配的時間值,賦值到變量MyDate中

        Dim DaysInMonth As Integer '檢查這個日期在該月有多少天 
        DaysInMonth = DateTime.DaysInMonth(Year, month) '檢查這年的這一月包括多少日 October 31, 2019

        Dim JLabel As Label


        ' FirstCell is the column of day 1, with Monday as column 0. A month starting on Wednesday
        ' puts day 1 in Label2.
        Select Case MyDate.DayOfWeek '檢查這個日期是星期幾 October 5, 2019

            Case DayOfWeek.Monday   '本月1日是星期一
                FirstCell = 0
            Case DayOfWeek.Tuesday  '本月1日是星期二
                FirstCell = 1
            Case DayOfWeek.Wednesday '本月1日是星期三
                FirstCell = 2
            Case DayOfWeek.Thursday  '本月1日是星期四
                FirstCell = 3
            Case DayOfWeek.Friday   '本月1日是星期五
                FirstCell = 4
            Case DayOfWeek.Saturday  '本月1日是星期六
                FirstCell = 5
            Case DayOfWeek.Sunday  '本月1日是星期日
                FirstCell = 6
        End Select


        Dim I As Integer
        For I = 0 To 41

            GetControlFromName("Label" & CStr(I)).BackColor = Color.White
            GetControlFromName("Label" & CStr(I)).Text = ""

        Next I

        For I = 0 To 5

            GetControlFromName("Label" & CStr(I)).Visible = True

        Next I

        For I = 35 To 41

            GetControlFromName("Label" & CStr(I)).Visible = True

        Next I

        For I = 0 To FirstCell - 1

            GetControlFromName("Label" & CStr(I)).Visible = False

        Next

        For I = DaysInMonth To 41

            GetControlFromName("Label" & CStr(I)).Visible = False

        Next I


        ' This is the last cell index. For a 31-day month starting on Sunday, FirstCell is 6 and the
        ' last cell is 36, so the 42 cells always suffice.
        Dim LastCell As Integer = FirstCell + DaysInMonth - 1

        ' Runs after the hiding loops, so every day cell is shown again even if a loop above hid
        ' it.
        For X = FirstCell To LastCell


            JLabel = GetControlFromName("Label" & X)


            JLabel.Visible = True

            JLabel.Text = CStr(X - FirstCell + 1)

            JLabel.TextAlign = ContentAlignment.TopCenter

        Next X

        ' Any exception here, such as a control with no Parent yet, ends the search silently after
        ' the grid is already filled.
        Try

            For Each X As Control In Me.Parent.Controls

                If X.Name = "Panel3313" Then

                    For Each TT As RadioButton In X.Controls

                        If TT.Checked Then

                            TT.Checked = False

                        End If

                    Next

                    Exit For

                End If

            Next

        Catch

        End Try

    End Sub

End Class
