''' <summary>
''' Test helper: answers the modal windows a click opens, so that no test waits on a MessageBox or a
''' dialog. Each window that opens is handed to the next answer in the queue; what it showed is kept.
''' </summary>
Public Class Dialogs
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly seen As New List(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50}
    Public ReadOnly Texts As New List(Of String)

    ''' <summary>Runs click while each window that opens in turn is given to the next answer.</summary>
    Public Shared Function Answer(ByVal click As Action, ByVal ParamArray answers() As Action(Of Form)) As Dialogs
        Dim d As New Dialogs
        For Each a In answers
            d.answers.Enqueue(a)
        Next
        For Each f As Form In Application.OpenForms
            d.seen.Add(f)
        Next
        d.timer.Start()
        Try
            click()
        Finally
            d.timer.Stop()
        End Try
        Return d
    End Function

    Public Shared ReadOnly Yes As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Yes
    Public Shared ReadOnly No As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.No

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms
            If Not seen.Contains(f) AndAlso f.Modal AndAlso f.Visible Then
                seen.Add(f)
                Texts.Add(MessageText(f))
                timer.Stop()
                If answers.Count > 0 Then answers.Dequeue()(f) Else f.Close()
                timer.Start()
                Exit For
            End If
        Next
    End Sub

    Private Shared Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If field Is Nothing Then Return f.GetType().Name
        Return CStr(field.GetValue(f))
    End Function
End Class
