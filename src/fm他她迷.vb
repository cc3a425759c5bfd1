''' <summary>
''' A form that picks a result from the rows of PubClass.myBoyGirl by the chosen age and month.
''' Loading fills the age and month lists. Clicking the button finds the first row whose first
''' slash-separated field equals the age, reads the field at the month's index, then shows a label
''' and starts a timer that flashes it. Changing either list hides the label and stops the timer.
''' </summary>
Public Class fm他她迷

    Private Sub fm他她迷_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '年龄
        For I As Integer = 18 To 45
            Cbo_Age.Items.Add(I)
        Next
        '月份
        For I As Integer = 1 To 12
            Cbo_month.Items.Add(I)
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick swaps blue and red, and any other starting colour becomes blue.
        If Me.LabelSex.ForeColor = Color.Blue Then
            Me.LabelSex.ForeColor = Color.Red
        Else
            Me.LabelSex.ForeColor = Color.Blue
        End If
    End Sub

    Private Sub Cbo_Age_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo_Age.SelectedIndexChanged
        ' The old result is hidden until the button is clicked again.
        LabelSex.Visible = False
        Me.Timer1.Enabled = False

    End Sub

    Private Sub Cbo_month_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo_month.SelectedIndexChanged
        LabelSex.Visible = False
        Me.Timer1.Enabled = False

    End Sub

    Private Sub Btn_Result_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Result.Click
        If Cbo_Age.Text <> "" And Cbo_month.Text <> "" Then
            Dim temp() As String
            For I As Integer = 0 To PubClass.myBoyGirl.Length - 1 Step 1
                temp = PubClass.myBoyGirl(I).Split(New Char() {"/"c})
                If temp(0) = Cbo_Age.Text Then
                    ' The month number is the field index, so month 3 reads temp(3), the third
                    ' field after the age.
                    If temp(CInt(Cbo_month.Text)) = "男" Then
                        LabelSex.Text = "你的他或她是"
                    Else
                        LabelSex.Text = ""
                    End If
                    LabelSex.Visible = True
                    Me.Timer1.Enabled = True
                    ' Only the first matching row counts, and with no match the label stays
                    ' hidden.
                    Exit For
                End If
            Next
        Else
            MessageBox.Show("请选择你要查的他或她的出生年月的年份！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End If

    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub
End Class
