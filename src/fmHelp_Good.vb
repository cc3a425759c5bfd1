''' <summary>
''' A Windows form that closes itself when its menu item is clicked.
''' </summary>
Public Class fmHelp_Good
    Inherits System.Windows.Forms.Form

    Private Sub MenuItem返回_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem返回.Click
        Me.Close()
    End Sub
End Class
