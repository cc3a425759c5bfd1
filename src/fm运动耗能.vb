''' <summary>
''' Works out the energy burned by exercise and totals it over several sports. A sport is picked
''' through the fmAddSport dialog, and its rate is looked up in PubClass.myArraySports. Each entry's
''' energy is rate × weight × time. Add records an entry and reopens the picker at once, so entries
''' accumulate. Calc adds the current entry if there is one, then shows the total in kcal and the
''' total divided by 9 and by 150. The flags openData and OpenReadData decide whether the next pick
''' clears the totals and whether calc and add read the input boxes.
''' </summary>
Public Class fm运动耗能
    Dim ThisSportId As String
    Dim ThisSportName As String
    ''' <summary>
    ''' Kept as text from field 3 of the matching sport row; calc and add convert it with CDbl.
    ''' </summary>
    Dim ThisRate As String
    Dim ThisEnergy As Double = 0
    ''' <summary>
    ''' Running kcal total across the entries added since the last reset.
    ''' </summary>
    Dim ThisPowerSum As Double = 0
    Dim ThisGrams As Double = 0
    Dim ThisTimes As Double = 0
    ''' <summary>
    ''' True makes the next sport pick clear the totals and the output. Add sets it False so picks
    ''' keep accumulating, and calc sets it back to True.
    ''' </summary>
    Dim openData As Boolean = True
    Dim OpenReadData As Boolean = True

    Private Sub MenuItem_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub

    Private Sub fm运动耗能_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PubClass.SetTextBoxAsDigitalInput(txt_weight, "")
        PubClass.SetTextBoxAsDigitalInput(txt_time, "")
        bt_xuanze.Enabled = True
        bt_jisuan.Enabled = False
        bt_add.Enabled = False
    End Sub

    Private Sub bt_xuanze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_xuanze.Click
        Dim frm As fmAddSport
        Dim i As Integer
        Dim myarray() As String
        If openData Then
            txt_show.Text = ""
            ThisEnergy = 0
            ThisPowerSum = 0
            ThisGrams = 0
            ThisTimes = 0
        End If
        frm = New fmAddSport
        If frm.ShowDialog = DialogResult.OK Then
            ThisSportId = frm.myid
            OpenReadData = True
        Else
            frm.Dispose()
            bt_xuanze.Enabled = True
            bt_add.Enabled = False
            bt_jisuan.Enabled = False
            ' Until the next successful pick, calc shows the totals so far without reading the
            ' inputs, and add reopens the picker.
            OpenReadData = False
            Exit Sub
        End If
        ThisSportName = frm.mySportName
        frm.Dispose()
        ' The search starts at row 8, so rows 0 to 7 are never compared with the id. Each row is
        ' split on '§': field 0 is the id and field 3 is the rate.
        For i = 8 To PubClass.myArraySports.Length - 1
            myarray = PubClass.myArraySports(i).Split("§"c)
            If myarray(0) = ThisSportId Then
                ThisRate = myarray(3)
                Exit For
            End If
        Next
        ' With an empty rate, calc and add stay disabled, so the CDbl on the rate is never
        ' reached.
        If ThisRate <> "" Then
            txt_name.Text = ThisSportName
            bt_xuanze.Enabled = False
            bt_jisuan.Enabled = True
            bt_add.Enabled = True
        Else
            bt_xuanze.Enabled = True
            bt_add.Enabled = False
            bt_jisuan.Enabled = False
        End If
    End Sub

    Private Sub bt_jisuan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_jisuan.Click
        If OpenReadData Then
            If PubClass.CheckInput("运动体重", txt_weight.Text, 1, 180, True) = False Then
                Exit Sub
            End If
            If PubClass.CheckInput("运动时间", txt_time.Text, 1, 10000, True) = False Then
                Exit Sub
            End If
            txt_show.Text = ""
            ' For example, rate 0.05, weight 60 and time 30 give 90 kcal. The total 90 then gives
            ' 10 g (90/9) and 0.6 (90/150), which is shown as 60%.
            ThisEnergy = CDbl(ThisRate.Trim) * CDbl(txt_weight.Text.Trim) * CDbl(txt_time.Text.Trim)
            ' The total is rounded to one decimal only here. The derived values are computed from
            ' the rounded total.
            ThisPowerSum = CDbl(Format(ThisPowerSum + ThisEnergy, "0.0"))
            ThisGrams = CDbl(Format(ThisPowerSum / 9, "0.0"))
            ThisTimes = CDbl(Format(ThisPowerSum / 150, "0.0"))
            txt_show.Text = txt_show.Text & "运动耗能:"
            txt_show.Text = txt_show.Text & "能量耗费为:" & CStr(ThisPowerSum) & "千卡"
            txt_show.Text = txt_show.Text & "折合为:" & CStr(ThisGrams) & "克"
            txt_show.Text = txt_show.Text & "相当于:" & CStr(ThisTimes * 100) & "%"
            txt_show.Text = txt_show.Text & "。"
            txt_name.Text = ""
            txt_time.Text = ""
            txt_weight.Text = ""
            openData = True
            bt_jisuan.Enabled = False
            bt_add.Enabled = False
            bt_xuanze.Enabled = True
        Else
            txt_show.Text = ""
            ' No new entry is read. The totals from earlier adds are rounded and shown, and
            ' OpenReadData is restored for the next round.
            ThisPowerSum = CDbl(Format(ThisPowerSum, "0.0"))
            ThisGrams = CDbl(Format(ThisPowerSum / 9, "0.0"))
            ThisTimes = CDbl(Format(ThisPowerSum / 150, "0.0"))
            txt_show.Text = txt_show.Text & "运动耗能:"
            txt_show.Text = txt_show.Text & "能量耗费为:" & CStr(ThisPowerSum) & "千卡"
            txt_show.Text = txt_show.Text & "折合为:" & CStr(ThisGrams) & "克"
            txt_show.Text = txt_show.Text & "相当于:" & CStr(ThisTimes * 100) & "%"
            txt_show.Text = txt_show.Text & "。"
            txt_name.Text = ""
            txt_time.Text = ""
            txt_weight.Text = ""
            openData = True
            bt_jisuan.Enabled = False
            bt_add.Enabled = False
            bt_xuanze.Enabled = True
            OpenReadData = True
        End If
    End Sub

    Private Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_add.Click
        ' After a cancelled pick there is no sport to read, so add only retries the picker.
        If Not OpenReadData Then
            OpenReadData = True
            bt_xuanze_Click(Nothing, Nothing)
            Exit Sub
        End If
        If PubClass.CheckInput("运动体重", txt_weight.Text, 1, 180, True) = False Then
            Exit Sub
        End If
        If PubClass.CheckInput("运动时间", txt_time.Text, 1, 10000, True) = False Then
            Exit Sub
        End If
        bt_xuanze.Enabled = True
        ThisEnergy = CDbl(ThisRate.Trim) * CDbl(txt_weight.Text.Trim) * CDbl(txt_time.Text.Trim)
        ' Added without rounding; calc rounds the total later.
        ThisPowerSum += ThisEnergy
        txt_show.Text = txt_show.Text & "。"
        txt_show.Text = txt_show.Text & "编号:" & ThisSportId & " 运动名称:" & ThisSportName & " 运动时间为:" & txt_time.Text & "分钟消耗" & CStr(ThisEnergy) & "千卡"
        ' The weight box is left filled, so the next entry reuses it.
        txt_name.Text = ""
        txt_time.Text = ""
        openData = False
        bt_add.Enabled = False
        ' The picker opens right away with openData False, so the new pick keeps the total.
        bt_xuanze_Click(Nothing, Nothing)
    End Sub
End Class
