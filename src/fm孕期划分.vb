' Shows three back-to-back date ranges counted from StartDate, which the caller must set before
' showing the form; the last range ends on the date AppClass.Get预产期 returns.
Option Explicit On 

Public Class fm孕期划分
    Inherits System.Windows.Forms.Form

    Public StartDate As DateTime

    Private Sub fm孕期划分_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PubClass.SetFormLocation(Label1.Top, Btn_Return.Top + Btn_Return.Height, Me)
        Dim d1, d2 As DateTime
        ' Offsets are day counts from StartDate, so this first range covers days 1 to 83; dates
        ' print as year.month.day without zero padding.
        d1 = StartDate.AddDays(1)
        d2 = StartDate.AddDays(83)
        Me.Txt_妊娠早期.Text = d1.Year & "." & d1.Month & "." & d1.Day & " ~ " & d2.Year & "." & d2.Month & "." & d2.Day

        ' Each range starts one day after the previous one ends, so no day belongs to two ranges.
        d1 = StartDate.AddDays(84)
        d2 = StartDate.AddDays(188)
        Txt_妊娠中期.Text = d1.Year & "." & d1.Month & "." & d1.Day & " ~ " & d2.Year & "." & d2.Month & "." & d2.Day
        d1 = StartDate.AddDays(189)
        d2 = AppClass.Get预产期(StartDate)
        Txt_妊娠晚期.Text = d1.Year & "." & d1.Month & "." & d1.Day & " ~ " & d2.Year & "." & d2.Month & "." & d2.Day

    End Sub

    Private Sub Btn_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Return.Click
        Me.Close()
    End Sub

End Class
