''' <summary>
''' Hub of four buttons, each opening one dialog modally and disposing it once it closes, since a
''' form shown with ShowDialog is not disposed when it closes. Three of the dialogs are given
''' AppClass.StartDate through their StartDate property before they show, and the menu item closes
''' the hub.
''' </summary>
Public Class fm妊娠期

    Private Sub Btn_今日_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_今日.Click
        Dim f As New fmToday
        f.StartDate = AppClass.StartDate
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub Btn_孕期划分_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_孕期划分.Click
        Dim f As New fm孕期划分
        f.StartDate = AppClass.StartDate
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub Btn_孕期记录_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_孕期记录.Click
        Dim f As New fmUserRecord_Good
        f.StartDate = AppClass.StartDate
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub Btn_孕期体重_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_孕期体重.Click
        ' No StartDate is passed here, because fm孕期体重监测 reads AppClass.StartDate itself in its
        ' Load.
        Dim f As New fm孕期体重监测
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub
End Class
