' Calculates body fat percentage from height, neck, waist and, for the female option, hip, and
' derives fat mass and lean mass from weight. On load the input boxes are set up for numeric
' entry. A compute click first runs CheckInput, which validates each box and stores the parsed
' values in the fields. It then applies the male or female log formula and picks a verdict string
' by range. The results stay in fields, so the three result radio buttons can switch the displayed
' value without recomputing. Cancel clears the input and output controls.
Option Explicit On 
Option Strict On

Public Class fm体脂率计算

    Private _身高 As Double
    Private _体重 As Double
    Private _颈围 As Double
    Private _腹围 As Double
    Private _臀围 As Double
    Private _体脂 As Double
    Private _去脂体重 As Double
    Private _脂肪重 As Double
    '生成结论
    Private _结论 As String

    ''' <summary>
    ''' Each input box is set up for numeric entry, and focus starts on height.
    ''' </summary>
    Private Sub fm体脂率计算_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        PubClass.SetTextBoxAsDigitalInput(Txt_weight, "")
        PubClass.SetTextBoxAsDigitalInput(Txt_Height, "")
        PubClass.SetTextBoxAsDigitalInput(Txt_neck, "")
        PubClass.SetTextBoxAsDigitalInput(Txt_abdomen, "")
        PubClass.SetTextBoxAsDigitalInput(Txt_臀围, "")
        Txt_Height.Focus()
    End Sub


    ''' <summary>
    ''' Validates weight, height, neck, waist and then hip, and returns False at the first failure.
    ''' Fields already parsed before that failure keep their new values. The order matters because
    ''' the waist lower bound uses the parsed neck, and the hip bound uses both neck and waist. Hip
    ''' is only checked and read when the female option is selected.
    ''' </summary>
    Private Function CheckInput() As Boolean
        If PubClass.CheckInput("体重", Txt_weight.Text, 1, 180, True) = False Then
            Return False
        Else
            _体重 = CDbl(Txt_weight.Text.Trim)
        End If
        If PubClass.CheckInput("身高", Txt_Height.Text, 1, 250, True) = False Then
            Return False
        Else
            _身高 = CDbl(Txt_Height.Text.Trim)
        End If
        If PubClass.CheckInput("颈围", Txt_neck.Text, 10, 130, True) = False Then
            Return False
        Else
            Me._颈围 = CDbl(Txt_neck.Text.Trim)
        End If
        ' A man's waist must be greater than his neck for the formula's Log10.
        If PubClass.CheckInput("腹围", Txt_abdomen.Text, If(Rdo_Boy.Checked, Math.Max(30, Me._颈围 + 1), 30), 130, True) = False Then
            Return False
        Else
            Me._腹围 = CDbl(Txt_abdomen.Text.Trim)
        End If

        '需要输入臀围
        If Me.Rdo_girl.Checked Then
            ' Waist plus hip must be greater than the neck for the formula's Log10.
            If PubClass.CheckInput("臀围", Txt_臀围.Text, Math.Max(30, Me._颈围 - Me._腹围 + 1), 130, True) = False Then
                Return False
            Else
                _臀围 = CDbl(Txt_臀围.Text.Trim)
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' The hip row is visible only while the female option is checked.
    ''' </summary>
    Private Sub Rdo_girl_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Rdo_girl.CheckedChanged
        Me.Label_臀围.Visible = Me.Rdo_girl.Checked
        Me.Txt_臀围.Visible = Me.Rdo_girl.Checked
    End Sub

    Private Sub btn_compute_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_computer.Click
        If Not CheckInput() Then
            Return
        End If

        ' If neither sex option is checked, all three results stay 0 and the verdict keeps its
        ' previous text.
        _体脂 = 0
        _去脂体重 = 0
        _脂肪重 = 0

        If Rdo_Boy.Checked Then
            ' Waist, neck and height are converted from cm to inches. CheckInput has made the waist
            ' greater than the neck, as Log10 needs. Example: waist 90, neck 38, height 175 gives
            ' 20.81.
            _体脂 = CDbl(Format(85.20969 * Math.Log10(Me._腹围 / 2.54 - Me._颈围 / 2.54) - _
                69.73016 * Math.Log10(_身高 / 2.54) + 37.26673, "0.00"))

            ' The bands are contiguous, with an inclusive lower bound. The example's 20.81 falls
            ' in the 18 to 25 band.
            If _体脂 < 2 Then
                _结论 = "请控制饮食家长要引起注意"
            ElseIf _体脂 >= 2 And _体脂 < 4 Then
                _结论 = "虚胖"
            ElseIf _体脂 >= 4 And _体脂 < 6 Then
                _结论 = "微胖"
            ElseIf _体脂 >= 6 And _体脂 < 14 Then
                Me._结论 = "身材苗条"
            ElseIf _体脂 >= 14 And _体脂 < 18 Then
                Me._结论 = "您应该适当减脂"
            ElseIf _体脂 >= 18 And _体脂 < 25 Then
                _结论 = "您的身材很标准指数"
            ElseIf _体脂 >= 25 Then
                _结论 = "您的身体已经进入下降趋势"
            End If
        ElseIf Rdo_girl.Checked = True Then
            ' CheckInput has made waist plus hip greater than neck, for a positive Log10 argument.
            ' The result is rounded to two decimals through Format.
            _体脂 = CDbl(Format(161.27327 * Math.Log10(Me._腹围 / 2.54 + _臀围 / 2.54 - Me._颈围 / 2.54) - _
                100.81032 * Math.Log10(_身高 / 2.54) - 69.55016, "0.00"))

            If _体脂 < 10 Then
                Me._结论 = "您需立即减脂"
            ElseIf _体脂 >= 10 And _体脂 < 12 Then
                Me._结论 = "您已经过胖请控制"
            ElseIf _体脂 >= 12 And _体脂 < 14 Then
                Me._结论 = "您处于超重状态"
            ElseIf _体脂 >= 14 And _体脂 < 21 Then
                Me._结论 = "注意饮食"
            ElseIf _体脂 >= 21 And _体脂 < 25 Then
                _结论 = "您的身材很标准"
            ElseIf _体脂 >= 25 And _体脂 < 32 Then
                Me._结论 = "您基本上已经发育完成"
            ElseIf _体脂 >= 32 Then
                _结论 = "您已经进入身体下降阶段"
            End If
        End If

        ' Fat mass uses the already rounded percentage, and lean mass subtracts the rounded fat
        ' mass. Example: weight 70 with 20.81% gives 14.567, which rounds to 14.57, leaving lean
        ' mass 55.43.
        _脂肪重 = CDbl(Format(_体重 * (_体脂 / 100), "0.00"))
        _去脂体重 = CDbl(Format(_体重 - _脂肪重, "0.00"))

        ' Checking Rdo_BF raises its handler only when it was not already checked. The result is
        ' therefore written directly as well, so it refreshes in both cases.
        Me.Rdo_BF.Checked = True
        Me.Txt_result.Text = CStr(Me._体脂)
        Me.TextBox结论.Text = "我们的方向是:" & Me._结论 & ","
    End Sub

    ''' <summary>
    ''' Only the controls are reset. The stored results stay in the fields, so a later result-button
    ''' switch shows the last computed values.
    ''' </summary>
    Private Sub btn_cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_cancel.Click
        Me.Rdo_Boy.Checked = True
        Me.Txt_weight.Text = ""
        Me.Txt_Height.Text = ""
        Me.Txt_neck.Text = ""
        Me.Txt_abdomen.Text = ""
        Me.Txt_臀围.Text = ""
        Me.Rdo_BF.Checked = True
        Me.Label_体脂率.Text = ""
        Me.Txt_result.Text = ""
        Me.TextBox结论.Text = ""
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so this acts only on the newly checked
    ''' button. Only the percentage view shows the "%" unit.
    ''' </summary>
    Private Sub Rdo_BF_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Rdo_BF.CheckedChanged
        If Me.Rdo_BF.Checked Then
            Txt_result.Text = CStr(_体脂)
            Label_体脂率.Text = "%"
        End If
    End Sub

    ''' <summary>
    ''' Shows the stored lean mass and clears the unit label.
    ''' </summary>
    Private Sub Rdb_Lw_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Rdb_Lw.CheckedChanged
        If Me.Rdb_Lw.Checked Then
            Txt_result.Text = CStr(_去脂体重)
            Label_体脂率.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shows the stored fat mass and clears the unit label.
    ''' </summary>
    Private Sub Rdo_Fw_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Rdo_Fw.CheckedChanged
        If Me.Rdo_Fw.Checked Then
            Txt_result.Text = CStr(_脂肪重)
            Label_体脂率.Text = ""
        End If
    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub
End Class
