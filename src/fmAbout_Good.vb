' A Windows Forms window that builds its controls on construction and closes when its Return menu
' item is clicked.
Partial Public Class fmAbout_Good
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub

End Class
