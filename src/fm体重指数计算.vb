''' <summary>
''' Computes body mass index from a weight and a height in centimetres entered on the form, then
''' writes a Chinese verdict to the conclusion box. The compute button checks both inputs and stores
''' the rounded index and the band labels in fields. It then calls one of three helpers, which
''' reread the text boxes and append to the conclusion text. The clear button empties all three
''' boxes, and the menu item closes the form.
''' </summary>
Public Class fm体重指数计算

    ''' <summary>
    ''' Holds the index already rounded to one decimal, so the band tests and the displayed value
    ''' both use the rounded figure.
    ''' </summary>
    Private bmi As Double
    Private bmi差 As Double
    Private 增重差 As Double
    Private 结论正常体重 As String
    Private 结论参数 As String
    Private 结论差1 As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub fm体重指数计算_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PubClass.SetTextBoxAsDigitalInput(TextBox体重, "")
        PubClass.SetTextBoxAsDigitalInput(TextBox身高, "")

    End Sub

    '计算
    Private Sub Btn_Computer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Computer.Click
        Me.TextBox结论.Text = ""
        ' The index is computed only when both checks return True; weight is checked against 1 to
        ' 180 and height against 1 to 250.
        If PubClass.CheckInput("请输入体重", Me.TextBox体重.Text, 1, 180, True) Then
            If PubClass.CheckInput("请输入身高", Me.TextBox身高.Text, 1, 250, True) Then
                ' Height is converted to metres and divided twice: for 70 and 175, 70 / 1.75 /
                ' 1.75 = 22.857, which is stored as 22.9.
                bmi = CDbl(Format(CDbl(Me.TextBox体重.Text) / (CDbl(Me.TextBox身高.Text) / 100) / (CDbl(Me.TextBox身高.Text) / 100), "#0.0"))
                结论正常体重 = Format(18.5 * (CDbl(Me.TextBox身高.Text) / 100) * (CDbl(Me.TextBox身高.Text) / 100), "#0.0") & "～" & Format(24.9 * (CDbl(Me.TextBox身高.Text) / 100) * (CDbl(Me.TextBox身高.Text) / 100), "#0.0")
                ' The range bounds are 18.5 and 24.9 times the squared height, each rounded
                ' separately; 175 cm gives 56.7～76.3.
                Me.TextBox结论.Text = Me.TextBox结论.Text & "正常值(" & 结论正常体重 & ")"
                ' Bands are closed at the top, so a BMI of exactly 24.9 counts as normal.
                If bmi < 18.5 Then
                    结论参数 = "偏瘦"
                    结论差1 = "正常体重"
                    显示偏瘦结论()
                ElseIf bmi <= 24.9 Then
                    结论参数 = "正常"
                    结论差1 = "正常体重范围"
                    显示正常结论()
                ElseIf bmi <= 29.9 Then
                    结论参数 = "超重"
                    结论差1 = "肥胖"
                    显示超重结论()
                ElseIf bmi <= 34.9 Then
                    结论参数 = "肥胖1度"
                    结论差1 = "超重"
                    显示超重结论()
                ElseIf bmi <= 39.9 Then
                    结论参数 = "肥胖2度"
                    结论差1 = "超重"
                    显示超重结论()
                ElseIf bmi > 39.9 Then
                    结论参数 = "肥胖3度"
                    结论差1 = "超重"
                    显示超重结论()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The gain brings weight up to 18.5 times the squared height: 50 kg at 175 cm has an index of
    ''' 16.3 and must gain 56.66 − 50, shown as 6.7.
    ''' </summary>
    Private Sub 显示偏瘦结论()
        增重差 = CDbl(Format(18.5 * (CDbl(Me.TextBox身高.Text) / 100) * (CDbl(Me.TextBox身高.Text) / 100) - CDbl(Me.TextBox体重.Text), "#0.0"))
        Me.TextBox结论.Text = Me.TextBox结论.Text & "　您的体质指数为" & CStr(bmi) & "，"
        Me.TextBox结论.Text = Me.TextBox结论.Text & "您的体重处于" & 结论参数 & "状态，"
        Me.TextBox结论.Text = Me.TextBox结论.Text & "需要调整，在" & 结论差1 & "范围内"
        Me.TextBox结论.Text = Me.TextBox结论.Text & "您需要增重，增加" & CStr(增重差) & "公斤"
    End Sub

    Private Sub 显示正常结论()
        Me.TextBox结论.Text = Me.TextBox结论.Text & "　您的体质指数为" & CStr(bmi) & "，"
        Me.TextBox结论.Text = Me.TextBox结论.Text & "您的体重处于" & 结论参数 & "状态，"
        Me.TextBox结论.Text = Me.TextBox结论.Text & "请继续保持。"
    End Sub

    ''' <summary>
    ''' Used for every band above normal. The loss is always measured to the 24.9 limit, so 90 kg at
    ''' 175 cm (index 29.4) must lose 90 − 76.26, shown as 13.7.
    ''' </summary>
    Private Sub 显示超重结论()
        bmi差 = CDbl(Format(CDbl(Me.TextBox体重.Text) - 24.9 * (CDbl(Me.TextBox身高.Text) / 100) * (CDbl(Me.TextBox身高.Text) / 100), "#0.0"))
        Me.TextBox结论.Text = Me.TextBox结论.Text & "　您的体质指数为" & CStr(bmi) & "，"
        Me.TextBox结论.Text = Me.TextBox结论.Text & "您的体重处于" & 结论参数 & "状态，"
        Me.TextBox结论.Text = Me.TextBox结论.Text & "需要调整，在" & 结论差1 & "范围内"
        Me.TextBox结论.Text = Me.TextBox结论.Text & "您需要减重，减掉" & CStr(bmi差) & "公斤"
    End Sub

    '清除
    Private Sub Btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Clear.Click
        Me.TextBox身高.Text = ""
        Me.TextBox体重.Text = ""
        Me.TextBox结论.Text = ""
    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub
End Class
