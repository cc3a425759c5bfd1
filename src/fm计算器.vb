''' <summary>
''' Hub whose four buttons each open one calculator dialog modally: the hub waits in ShowDialog
''' until the dialog closes, then disposes it, because a dialog closed after ShowDialog is hidden
''' rather than disposed. Each click makes a fresh dialog, so no input carries over between
''' openings.
''' </summary>
Public Class fm计算器

    Private Sub Btn_体重指数_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_体重指数.Click
        Dim f As New fm体重指数计算
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub Btn_体脂率_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_体脂率.Click
        Dim f As New fm体脂率计算
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub Btn_食物营养_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_食物营养.Click
        Dim f As New fm食物营养计算
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub Btn_运动耗能_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_运动耗能.Click
        Dim f As New fm运动耗能
        Call f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub
End Class
