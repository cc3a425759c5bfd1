''' <summary>
''' Shared helpers that turn dates and day counts into values for display. Two independent routines
''' map a birthday to a zodiac sign: one compares a month-and-day number and returns a Chinese name,
''' the other compares dates and returns a number from 1 to 12. A due date is derived from a start
''' date by month and year arithmetic, and a day count is rounded up to whole weeks, which is the
''' week form that get提示 takes to pick a stage message. None of the methods read or write shared
''' state, so they can be called in any order.
''' </summary>
Public Class AppClass

    ''' <summary>
    ''' Shared and writable, so a change made by any caller is seen by every other caller.
    ''' </summary>
    Public Shared StartDate As Date = CDate("1990-08-01")
    Public Shared Val生理周期 As Integer = 23
    Public Shared Val黄体期 As Integer = 14

    Sub New()

    End Sub
    Public Shared Function Get星座(ByVal MyDate As Date) As String
        Dim 星座 As String
        Dim 日期 As Integer
        Dim 日期1, 日期2 As String
        Dim 月 As String

        月 = MyDate.Month
        日期2 = MyDate.Day
        ' Padding the day keeps the number ordered by date: without it, 5 March would give 35,
        ' which falls below January's range.
        If 日期2.Length = 1 Then
            日期2 = "0" & 日期2
        End If
        日期1 = 月 & 日期2
        日期 = CInt(日期1)

        ' The branches are tried in order and the first match wins. Dates from 1222 to 1231 and
        ' from 101 to 119 match no range and fall to the final Else.
        If 日期 >= 120 And 日期 <= 218 Then
            星座 = "水瓶座"
        ElseIf 日期 >= 219 And 日期 <= 320 Then
            星座 = "双鱼座"
        ElseIf 日期 >= 321 And 日期 <= 420 Then
            星座 = "白羊座"
        ElseIf 日期 >= 421 And 日期 <= 520 Then
            星座 = "金牛座"
        ElseIf 日期 >= 521 And 日期 <= 621 Then
            星座 = "双子座"
        ElseIf 日期 >= 622 And 日期 <= 722 Then
            星座 = "巨蟹座"
        ElseIf 日期 >= 723 And 日期 <= 822 Then
            星座 = "狮子座"
        ElseIf 日期 >= 823 And 日期 <= 922 Then
            星座 = "处女座"
        ElseIf 日期 >= 923 And 日期 <= 1022 Then
            星座 = "天秤座"
        ElseIf 日期 >= 1023 And 日期 <= 1121 Then
            星座 = "天蝎座"
        ElseIf 日期 >= 1121 And 日期 <= 1221 Then
            星座 = "射手座"
        Else
            星座 = "摩羯座"
        End If
        Return 星座

    End Function
    Public Shared Function Get预产期(ByVal Mydate As Date) As Date
        Dim Mydate2 As Date

        ' From March onward, the result is three months back plus one year; for example, 10 May
        ' 2020 becomes 10 February 2021 and then 17 February 2021. AddMonths clamps to the month's
        ' end, so 31 May lands on 28 or 29 February.
        If Mydate.Month >= 3 Then
            Mydate2 = Mydate.AddMonths(-3)
            Mydate2 = Mydate2.AddYears(1)
            Mydate2 = Mydate2.AddDays(7)
        Else
            ' January and February stay in the same year; for example, 25 January becomes 25
            ' October and then 1 November.
            Mydate2 = Mydate.AddMonths(9)
            Mydate2 = Mydate2.AddDays(7)
        End If

        Return Mydate2
    End Function
    Public Shared Function GetWeek(ByVal day As Integer) As Integer
        ' Integer division followed by a bump on any remainder rounds up: day 14 gives week 2, day
        ' 15 gives week 3, and day 0 gives 0.
        Dim multiplicand As Integer = day \ 7

        If (day Mod 7 <> 0) Then
            multiplicand = multiplicand + 1
        End If
        Return multiplicand
    End Function
    Public Shared Function get提示(ByVal week As Integer, ByVal Day As Integer) As String
        Dim msg As String
        ' The week picks the message, while Day is only inserted into the text. Week 28 has its
        ' own branch between two ranges.
        If week >= 0 And week <= 4 Then
            msg = "您已经度过" & Day & "天了,宝宝拥有了自己的大脑、眼睛、耳朵、嘴、胳膊、腿等所有器官。现在体长1.5mm,已具人的雏形。"
        ElseIf week >= 5 And week <= 8 Then
            msg = "您已经度过" & Day & "天了,宝宝此时的形状像一个蝌蚪,心脏也开始工作了。这时宝宝的体长会长到2.5cm,体重也会有450g。"
        ElseIf week >= 9 And week <= 12 Then
            msg = "您已经度过" & Day & "天了,此时宝宝的耳朵转到头的两侧并增大,颈部出现能转动的头。肠和脐带连在一起,体长达5.5cm,体重有16.5g,开始有胎动,但是妈妈还感觉不到。"
        ElseIf week >= 13 And week <= 16 Then
            msg = "您已经度过" & Day & "天了,胎儿的心脏开始每天搏动50000次,体长10cm,体重130g,胎发出现,上下肢开始活动,母体可以感到微弱的胎动,宝宝的脑部以4-6的速度迅速增大。"
        ElseIf week >= 17 And week <= 20 Then
            msg = "您已经度过" & Day & "天了,胎儿学会吸吮手指,也会做吐舌、皱眉等各种动作。这时宝宝体长15cm,体重300g。胎儿身上开始长出胎毛。妊娠纹也已经显现,其他妊娠反应消失。"
        ElseIf week >= 21 And week <= 24 Then
            msg = "您已经度过" & Day & "天了,胎儿的皮肤逐渐形成了皱纹,宝宝已经长到25cm,重500g。胎儿身上出现了一层白色、质软、滑腻的保护物质,胎儿已能在子宫内自由活动了。孕妇可以清楚的感觉到胎动,将会觉得子宫有点增大了起来,腹部开始轻微隆起。这个阶段,将得过水肿的孕妇,必须小心。"
        ElseIf week >= 25 And week <= 27 Then
            msg = "您已经度过" & Day & "天了,胎儿视觉跟嗅觉器官皆已发育完成。母体此时爱对色彩非常敏感,尤其是红色特别爱。体长将近35cm,体重达到900g。此时聪慧的女孩会开始联想旋律和噪音之间的关系了。现在宝宝非常的敏锐,开始对母体产生感情,在他面前请多进行有益身心的活动。"
        ElseIf week = 28 Then
            msg = "您已经度过" & Day & "天了,小宝宝已进入整个孕育期的最后一个时期,可以在子宫内自由翻身。身长可以长到38cm,体重可以增长到依5000g。胎儿两眼光亮,皮肤逐渐变平滑。孕妇会感觉子宫会慢慢下降而闷痛,并压迫胃部与心脏,有胸闷及呼吸困难的感觉,同时胸部能够分泌的乳汁,肚脐凸出。"
        ElseIf week >= 29 And week <= 32 Then
            msg = "您已经度过" & Day & "天了,胎儿在此阶段已基本发育成熟,只等出生。宝宝日渐增大,将会顶到母亲胸部,胎位很容易在此时接近头位。并把肺部压缩,令准妈妈呼吸困难,但生产时较为顺畅。此阶段胎儿生长迅速,身高会增长到43cm,体重增长依据妈妈个体体质。"
        ElseIf week >= 33 And week <= 36 Then
            msg = "您已经度过" & Day & "天了,胎儿进入自己的母体之外,已具备生存能力,依赖自身抵抗力即可生存。身长长到44cm,体重大约也依据个体有所不同2800g。胎盘的机能渐渐开始衰退,胎动会有所不同,胎儿每天会有一定的排便量。"
        ElseIf week >= 37 And week <= 40 Then
            msg = "您已经度过" & Day & "天了,36-40周之间的，但体重仍在增加，到了38周，已几乎不动，头已完全进入母亲骨盆腔。宝宝的此时的身长将近47cm,体重大约是3200g。宝宝渐渐地接近预计的出生日;如成熟的水果般随时可能降临世界。"
        Else
            ' Weeks below 0 or above 40 return Nothing, so callers must allow for a missing
            ' message.
            msg = Nothing
        End If
        Return msg
    End Function
    ''' <summary>
    ''' 生日星座判断
    ''' </summary>
    ''' <param name="birthday">返回星座的值为：
    ''' 1-水瓶座,2-双鱼座,3-白羊座,4-金牛座,5-双子座,6-巨蟹座 
    ''' 7-狮子座,8-处女座,9-天秤座,10-天蝎座,11-射手座,12-魔蝎座
    ''' </param>
    Public Shared Function XingZuoPanDuan(ByVal birthday As Date) As Short
        Dim xingzuo As Date
        Dim xzvalue As Short

        ' The birthday is moved into 2000, the year of every case below (a leap year, so 29
        ' February fits); the last case wraps the year end.
        xingzuo = New Date(2000, birthday.Month, birthday.Day)

        ' Select Case True runs the first Case whose condition is True, so the ranges are checked
        ' in order.
        Select Case True

            Case xingzuo >= Date.Parse("2000/01/20") And xingzuo <= Date.Parse("2000/02/18")
                xzvalue = 1
            Case xingzuo >= Date.Parse("2000/02/19") And xingzuo <= Date.Parse("2000/03/20")
                xzvalue = 2
            Case xingzuo >= Date.Parse("2000/03/21") And xingzuo <= Date.Parse("2000/04/19")
                xzvalue = 3
            Case xingzuo >= Date.Parse("2000/04/20") And xingzuo <= Date.Parse("2000/05/20")
                xzvalue = 4
            Case xingzuo >= Date.Parse("2000/5/21") And xingzuo <= Date.Parse("2000/6/21")
                xzvalue = 5
            Case xingzuo >= Date.Parse("2000/06/22") And xingzuo <= Date.Parse("2000/07/22")
                xzvalue = 6
            Case xingzuo >= Date.Parse("2000/07/23") And xingzuo <= Date.Parse("2000/08/22")
                xzvalue = 7
            Case xingzuo >= Date.Parse("2000/08/23") And xingzuo <= Date.Parse("2000/09/22")
                xzvalue = 8
            Case xingzuo >= Date.Parse("2000/09/23") And xingzuo <= Date.Parse("2000/10/22")
                xzvalue = 9
            Case xingzuo >= Date.Parse("2000/10/23") And xingzuo <= Date.Parse("2000/11/21")
                xzvalue = 10
            Case xingzuo >= Date.Parse("2000/11/22") And xingzuo <= Date.Parse("2000/12/21")
                xzvalue = 11
            ' This case uses Or because the range crosses the year end.
            Case xingzuo >= Date.Parse("2000/12/22") Or xingzuo <= Date.Parse("2000/01/19")
                xzvalue = 12
        End Select
        Return xzvalue
    End Function


End Class
