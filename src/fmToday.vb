' Shows a pregnancy summary for StartDate, which the caller sets before showing the form. On load
' it fills labels with today's date, the week, the due date, elapsed days and remaining days, and
' it closes itself if the due date is already past.
Option Strict Off
Option Explicit On 
Public Class fmToday

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()

		'コード エディタを使用してコンポーネントの作成が必要
		InitializeComponent()

	End Sub

    Public StartDate As Date
    Private Sub fmToday_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim days As Integer = DateDiff(DateInterval.Day, StartDate, Now)
        Dim preDate As Date = AppClass.Get预产期(StartDate)
        ' Appends the date to the label's existing caption text.
        LabelDateTime.Text = LabelDateTime.Text & Now.Year & "年" & Now.Month & "月" & Now.Day & "日"
        Txt_Week.Text = "您即将足月第" & AppClass.GetWeek(days) & "周"
        Txt_预产期.Text = preDate.Year & "年" & preDate.Month & "月" & preDate.Day & "日" & AppClass.Get星座(preDate)
        Txt_末次月经.Text = StartDate.Year & "年" & StartDate.Month & "月" & StartDate.Day
        Txt_HaveDays.Text = days & " 天"
        Txt_NeedDays.Text = DateDiff(DateInterval.Day, Now, preDate)
        ' Relies on Option Strict Off to read the text back as a number; for example, a due date
        ' three days past gives -3 and closes the form.
        If Txt_NeedDays.Text < 0 Then
            MessageBox.Show("开始日期不能晚于预产期。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Me.Close()
        Else
            ' Worded only after the sign check, since the text then stops reading as a number.
            Txt_NeedDays.Text = "距离满产期还有 " & Txt_NeedDays.Text & " 天"
            Txt_提示.Text = AppClass.get提示(AppClass.GetWeek(days), days)
        End If
    End Sub

    Private Sub MenuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuExit.Click
        Me.Close()
    End Sub
End Class
