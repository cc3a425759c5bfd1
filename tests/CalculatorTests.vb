''' <summary>
''' Drives the four calculator forms the way a user would: it shows a form, fills its text boxes,
''' clicks with PerformClick and reads the result boxes. Any modal window a click opens goes through
''' Dialogs.Answer, which hands it to the next queued answer or closes it, recording its text either
''' way. Bmi, SetBodyFat and Search bundle repeated steps. PickFood and PickSport return answers
''' instead of acting, because they can only run once their picker is open.
''' </summary>
Public Class CalculatorTests

    Private Shared Function Bmi(ByVal weight As String, ByVal height As String) As fm体重指数计算
        Dim form As New fm体重指数计算
        form.Show()
        form.TextBox体重.Text = weight
        form.TextBox身高.Text = height
        form.Btn_Computer.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub BmiShowsClassNormalRangeAndClears()
        Dim form = Bmi("70", "175")
        ' The range is the normal weight span for 1.75 m, and 22.9 is 70 / 1.75² ≈ 22.86 rounded
        ' to one place.
        Assert.Contains("正常值(56.7～76.3)", form.TextBox结论.Text)
        Assert.Contains("体质指数为22.9，", form.TextBox结论.Text)
        Assert.Contains("处于正常状态", form.TextBox结论.Text)
        form.Btn_Clear.PerformClick()
        Assert.Equal({"", "", ""}, {form.TextBox体重.Text, form.TextBox身高.Text, form.TextBox结论.Text})
        form.Close()
    End Sub

    <Fact>
    Public Sub BmiBandsGiveLossOrGainAdvice()
        Dim form = Bmi("80", "175")
        Assert.Contains("处于超重状态", form.TextBox结论.Text)
        ' The advice is the distance to the nearer end of the normal span: 80 − 76.3 = 3.7.
        Assert.Contains("减掉3.7公斤", form.TextBox结论.Text)
        form.Close()
        form = Bmi("45", "170")
        Assert.Contains("处于偏瘦状态", form.TextBox结论.Text)
        ' For 45 kg at 1.70 m, a gain of 8.5 puts the lower end of that span at 53.5.
        Assert.Contains("增加8.5公斤", form.TextBox结论.Text)
        form.Close()
        form = Bmi("100", "170")
        Assert.Contains("处于肥胖1度状态", form.TextBox结论.Text)
        form.Close()
        form = Bmi("72", "170")
        ' 72 / 1.70² ≈ 24.91 shows as 24.9 and still counts as normal, which is the edge of the
        ' band.
        Assert.Contains("体质指数为24.9，您的体重处于正常状态", form.TextBox结论.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub BmiRefusesEmptyOrOutOfRangeInput()
        ' An empty weight fails to parse and a height of 300 is out of range. Each gives one
        ' message naming a range with "～", which Dialogs closes unanswered, and each leaves the
        ' conclusion empty.
        For Each entry In {({"", "175"}), ({"70", "300"})}
            Dim form As fm体重指数计算 = Nothing
            ' form is assigned inside the lambda because the message box opens during the click,
            ' while Dialogs is watching.
            Dim d = Dialogs.Answer(Sub() form = Bmi(entry(0), entry(1)))
            Assert.Contains("～", d.Texts.Single())
            Assert.Equal("", form.TextBox结论.Text)
            form.Close()
        Next
    End Sub

    Private Shared Sub SetBodyFat(ByVal form As fm体脂率计算, ByVal weight As String, ByVal height As String, ByVal neck As String, ByVal waist As String)
        form.Txt_weight.Text = weight
        form.Txt_Height.Text = height
        form.Txt_neck.Text = neck
        form.Txt_abdomen.Text = waist
    End Sub

    <Fact>
    Public Sub BodyFatForAManShowsPercentFatAndLeanMass()
        Dim form As New fm体脂率计算
        form.Show()
        SetBodyFat(form, "70", "175", "38", "90")
        form.Btn_computer.PerformClick()
        Assert.Equal("20.81", form.Txt_result.Text)
        form.Rdo_Fw.Checked = True
        ' Switching the option redisplays the result without another click: 14.57 is 70 × 20.81%
        ' and 55.43 is 70 − 14.57.
        Assert.Equal("14.57", form.Txt_result.Text)
        form.Rdb_Lw.Checked = True
        Assert.Equal("55.43", form.Txt_result.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub BodyFatForAWomanUsesTheHipAndCancelResets()
        Dim form As New fm体脂率计算
        form.Show()
        form.Rdo_girl.Checked = True
        Assert.True(form.Txt_臀围.Visible)
        SetBodyFat(form, "60", "162", "34", "80")
        form.Txt_臀围.Text = "95"
        form.Btn_computer.PerformClick()
        Assert.Equal("29.84", form.Txt_result.Text)
        form.Txt_臀围.Text = "100"
        form.Btn_computer.PerformClick()
        Assert.Equal("32.28", form.Txt_result.Text)

        form.Btn_cancel.PerformClick()
        Assert.True(form.Rdo_Boy.Checked)
        Assert.False(form.Txt_臀围.Visible)
        Assert.Equal({"", "", "", "", "", ""}, {form.Txt_weight.Text, form.Txt_Height.Text, form.Txt_neck.Text,
                                                form.Txt_abdomen.Text, form.Txt_臀围.Text, form.Txt_result.Text})
        form.Close()
    End Sub

    <Fact>
    Public Sub BodyFatRefusesAWaistThatLeavesNothingAboveTheNeck()
        Dim form As New fm体脂率计算
        form.Show()
        SetBodyFat(form, "70", "175", "40", "40")
        Dim d = Dialogs.Answer(Sub() form.Btn_computer.PerformClick())
        ' A waist equal to the neck is refused, and the lower bound in the message is neck + 1, so
        ' the waist must exceed the neck.
        Assert.Equal("腹围：41～130之间的整数！", d.Texts.Single())
        form.Rdo_girl.Checked = True
        SetBodyFat(form, "60", "162", "100", "30")
        form.Txt_臀围.Text = "60"
        d = Dialogs.Answer(Sub() form.Btn_computer.PerformClick())
        ' For a woman the bound is neck − waist + 1 = 100 − 30 + 1 = 71, so waist plus hip must
        ' exceed the neck.
        Assert.Equal("臀围：71～130之间的整数！", d.Texts.Single())
        Assert.Equal("0", form.Txt_result.Text)
        form.Close()
    End Sub

    ''' <summary>Searches in the food dialog and returns the codes listed.</summary>
    Private Shared Function Search(ByVal dialog As fm选择食物, ByVal tab As Integer, ByVal fill As Action) As String()
        ' The tab is set first because each tab searches by its own field, as the calls below use
        ' them: 0 class, 1 name, 2 code.
        dialog.TabControlSelectType.SelectedIndex = tab
        fill()
        dialog.Btn_select.PerformClick()
        ' The result is the 序号 column of every row of the DataView the grid is bound to after the
        ' search.
        Return CType(dialog.DataGrid食物列表.DataSource, DataView).Cast(Of DataRowView).Select(Function(r) CStr(r("序号"))).ToArray()
    End Function

    <Fact>
    Public Sub FoodSearchByClassCodeAndName()
        Dim dialog As New fm选择食物
        dialog.Show()
        Assert.Equal({"101", "102", "103"}, Search(dialog, 0, Sub() dialog.Cbo_Class.SelectedIndex = 0))
        Assert.Equal({"2001", "2002"}, Search(dialog, 0, Sub() dialog.Cbo_Class.SelectedIndex = 19))
        ' Code "200" lists the same two foods as class index 19, so a code need not match whole.
        Assert.Equal({"2001", "2002"}, Search(dialog, 2, Sub() dialog.Txt_code.Text = "200"))
        Assert.Equal({"901", "902"}, Search(dialog, 1, Sub() dialog.Txt_食物名称.Text = "肉"))
        Assert.Equal("鸡肉", dialog.DataGrid食物列表(0, 1))

        dialog.Txt_食物名称.Text = ""
        Dim d = Dialogs.Answer(Sub() dialog.Btn_select.PerformClick())
        Assert.Equal(" 查询条目不能为空 ", d.Texts.Single())
        ' An empty query unbinds the grid instead of keeping the earlier results.
        Assert.Null(dialog.DataGrid食物列表.DataSource)
        dialog.Close()
    End Sub

    ''' <summary>Answers the food dialog: the food with that code, and a weight in grams.</summary>
    Private Shared Function PickFood(ByVal code As String, ByVal grams As String) As Action(Of Form)
        ' The returned action runs on the picker once it is open modally: a code search, then the
        ' first row, the grams and Btn_add.
        Return Sub(f)
                   Dim dialog = CType(f, fm选择食物)
                   Search(dialog, 2, Sub() dialog.Txt_code.Text = code)
                   dialog.DataGrid食物列表.CurrentRowIndex = 0
                   dialog.Txt_weight.Text = grams
                   dialog.Btn_add.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub FoodTotalsGrowWithEachFoodAndShrinkOnDelete()
        Dim form As New fm食物营养计算
        form.Show()
        Dim d = Dialogs.Answer(Sub() form.Btn_add.PerformClick(), PickFood("401", "200"))
        ' The picker has no message text, so Dialogs records its type name.
        Assert.Equal("fm选择食物", d.Texts(0))
        Assert.Equal("大白菜", form.ListView食物.Items(0).Text)
        Assert.Equal("热量:34kCal   钙:", form.txt_热量.Text)
        Assert.Equal("总蛋白:3  谷脒酸", form.Txt_蛋白.Text)
        Assert.Equal("脂肪:0.2  维生素C:", form.Txt_脂肪.Text)
        Assert.Equal("6.4", form.Txt_糖类.Text)

        Dialogs.Answer(Sub() form.Btn_add.PerformClick(), PickFood("1101", "50"))
        Assert.Equal(2, form.ListView食物.Items.Count)
        ' Totals add up: 50 g of food 1101 brings energy from 34 to 106 and protein from 3 to
        ' 9.65.
        Assert.Equal("热量:106kCal   钙:", form.txt_热量.Text)
        Assert.Equal("总蛋白:9.65  谷脒酸", form.Txt_蛋白.Text)

        ' FocusedItem picks the row that bt_del removes, and answering No to its question leaves
        ' both foods.
        form.ListView食物.FocusedItem = form.ListView食物.Items(0)
        Dialogs.Answer(Sub() form.bt_del.PerformClick(), Dialogs.No)
        Assert.Equal(2, form.ListView食物.Items.Count)
        d = Dialogs.Answer(Sub() form.bt_del.PerformClick(), Dialogs.Yes)
        Assert.Contains("大白菜", d.Texts.Single())
        Assert.Equal("鸡蛋", form.ListView食物.Items.Cast(Of ListViewItem).Single().Text)
        ' Deletion subtracts the removed food: 106 − 34 = 72 kCal and 9.65 − 3 = 6.65 protein.
        Assert.Equal("热量:72kCal   钙:", form.txt_热量.Text)
        Assert.Equal("总蛋白:6.65  谷脒酸", form.Txt_蛋白.Text)
        Assert.Equal("脂肪:4.4  维生素C:", form.Txt_脂肪.Text)
        Assert.Equal("1.4", form.Txt_糖类.Text)
        form.Close()
    End Sub

    ''' <summary>Answers the exercise picker: the type in that row, then the speed in that grid row.</summary>
    Private Shared Function PickSport(ByVal typeRow As Integer, ByVal speedRow As Integer) As Action(Of Form)
        Return Sub(f)
                   Dim picker = CType(f, fmAddSport)
                   picker.ListViewClass.FocusedItem = picker.ListViewClass.Items(typeRow)
                   picker.ListViewClass.Items(typeRow).Selected = True
                   picker.DataGrid1.CurrentRowIndex = speedRow
                   picker.MenuItem_OK.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub ExerciseEnergyFromRateWeightAndMinutes()
        Dim form As New fm运动耗能
        form.Show()
        Dialogs.Answer(Sub() form.bt_xuanze.PerformClick(), PickSport(0, 1))
        Assert.Equal("中速步行(5公里/小时)", form.txt_name.Text)
        form.txt_weight.Text = "60"
        form.txt_time.Text = "30"
        form.bt_jisuan.PerformClick()
        ' At 0.05 kcal per kg per minute, 60 × 30 × 0.05 = 90. In both exercise tests the gram
        ' figure is the energy divided by 9 (174 / 9 ≈ 19.3).
        Assert.Equal("运动耗能:能量耗费为:90千卡折合为:10克相当于:60%。", form.txt_show.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseEntriesAddUpAndReturnLeavesWithoutAPick()
        Dim form As New fm运动耗能
        form.Show()
        Dialogs.Answer(Sub() form.bt_xuanze.PerformClick(), PickSport(0, 1))
        form.txt_weight.Text = "60"
        form.txt_time.Text = "30"
        Dialogs.Answer(Sub() form.bt_add.PerformClick(), PickSport(1, 0))
        ' bt_add keeps the current entry, 30 minutes of walking at 90 kcal, and opens the picker
        ' for the next one.
        Assert.Contains("运动时间为:30分钟消耗90千卡", form.txt_show.Text)
        Assert.Equal("慢跑(8公里/小时)", form.txt_name.Text)
        form.txt_time.Text = "10"
        form.bt_jisuan.PerformClick()
        ' The total includes the kept entry: 174 = 90 + 84 for ten minutes of the new pick.
        Assert.Equal("运动耗能:能量耗费为:174千卡折合为:19.3克相当于:120%。", form.txt_show.Text)

        Dialogs.Answer(Sub() form.bt_xuanze.PerformClick(), Sub(f) CType(f, fmAddSport).MenuItem_Return.PerformClick())
        Assert.False(form.bt_jisuan.Enabled)
        Assert.True(form.bt_xuanze.Enabled)

        ' The next pick after a cancelled one reads its inputs again.
        Dialogs.Answer(Sub() form.bt_xuanze.PerformClick(), PickSport(0, 1))
        form.txt_weight.Text = "60"
        form.txt_time.Text = "30"
        form.bt_jisuan.PerformClick()
        ' The result is 90 again, so the earlier entries no longer count toward the total.
        Assert.Equal("运动耗能:能量耗费为:90千卡折合为:10克相当于:60%。", form.txt_show.Text)
        form.Close()
    End Sub
End Class
