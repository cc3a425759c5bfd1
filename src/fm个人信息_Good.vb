''' <summary>
''' Keeps AppClass.StartDate in step with the date picker and colours days of the month shown in
''' UCMyDate1 by their place in a cycle of AppClass.Val生理周期 days. Load copies the stored date into
''' the picker, and each picker change stores the date without its time and calls
''' UCMyDate1.GetMonthDate for the shown year and month. The two radio buttons then call MarkDays
''' for cycle day 0 or for day Val生理周期 − Val黄体期. Btn_他她迷 opens fm他她迷 modally and disposes it
''' afterwards.
''' </summary>
Public Class fm个人信息_Good

    Private Sub fm个人信息_Good_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DTP_StartDate.Value = AppClass.StartDate
    End Sub

    Private Sub DTP_StartDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP_StartDate.ValueChanged
        AppClass.StartDate = DTP_StartDate.Value.Date
        ' Redrawing the shown month clears the old marks and the radio choice.
        UCMyDate1.GetMonthDate(CInt(UCMyDate1.Cbo_Year.Text), CInt(UCMyDate1.Cbo_Month.Text))
    End Sub

    Private Sub Rdo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rdo_经期.CheckedChanged, Rdo_排卵日.CheckedChanged
        ' Switching buttons raises CheckedChanged on both, and only the newly checked one goes on,
        ' so MarkDays runs once per switch.
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        If Rdo_经期.Checked Then
            MarkDays(0, Color.LightPink)
        Else
            MarkDays(AppClass.Val生理周期 - AppClass.Val黄体期, Color.LightGreen)
        End If
    End Sub

    ''' <summary>
    ''' Colours each day of the shown month whose distance from StartDate, taken modulo the cycle,
    ''' equals cycleDay; every other day turns white.
    ''' </summary>
    Private Sub MarkDays(ByVal cycleDay As Integer, ByVal dayColor As Color)
        Dim year As Integer = CInt(UCMyDate1.Cbo_Year.Text)
        Dim month As Integer = CInt(UCMyDate1.Cbo_Month.Text)
        For day As Integer = 1 To DateTime.DaysInMonth(year, month)
            Dim n As Integer = CInt(DateDiff(DateInterval.Day, AppClass.StartDate, New Date(year, month, day)) Mod AppClass.Val生理周期)
            ' VB's Mod keeps the dividend's sign: with a 28-day cycle, a day 55 days before
            ' StartDate gives -27, which becomes 1 here.
            If n < 0 Then n += AppClass.Val生理周期
            UCMyDate1.GetControlFromText(CStr(day)).BackColor = IIf(n = cycleDay, dayColor, Color.White)
        Next
    End Sub

    Private Sub Btn_他她迷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_他她迷.Click
        Dim f As New fm他她迷
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub
End Class
