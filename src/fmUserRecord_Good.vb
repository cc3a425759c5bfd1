''' <summary>
''' Shows, adds, edits and deletes text records that are all kept as one delimited string in the
''' infoToBeAdd field of the first row of DataBase.Xml in PubClass.CurrentDirectory. LoadRecords
''' parses that string into a DataTable whose view fills the combo box, and each selection change
''' goes through RecordPointer and ShowDate to fill the note box and the date labels. Add and Update
''' enter an editing state through AddOrUpdateRecord; Save passes the change to exSQL, which
''' rereads, rewrites and saves the whole file; Cancel leaves the editing state and reloads from
''' disk. Newmode, EditMode, RecordView and CurrentPointer are shared by all these steps and decide
''' which buttons and menus are enabled.
''' </summary>
Public Class fmUserRecord_Good

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

#Region "公有变量"
    ''' <summary>
    ''' Built by LoadRecords. Nothing means there is no data, loading failed, or an add or edit is
    ''' in progress. In each case RefreshControls shows only a blank placeholder item.
    ''' </summary>
    Private RecordView As DataView
    ''' <summary>
    ''' Read in Load and in ShowDate, so a caller must set it before the form loads.
    ''' </summary>
    Public StartDate As Date
#End Region
#Region "私有变量"
    Private DaysFromStart As Integer
    Private MyDate As Date
    ''' <summary>
    ''' Holds the view row shown now, or -1 while the blank placeholder is selected. MenuPre and
    ''' MenuNext step from it.
    ''' </summary>
    Private CurrentPointer As Integer
    Private Newmode As Boolean
    Private EditMode As Boolean
    ''' <summary>
    ''' Holds the 编号 value of the record being edited, which Btn_Save_Click passes to exSQL as the
    ''' key to match.
    ''' </summary>
    Private CurrentIndex As Integer
    ''' <summary>
    ''' Filled with the notes in the same order as the combo items.
    ''' </summary>
    Private Info() As String
#End Region
#Region "窗体控制代码"
    Private Sub fmUserRecord_Good_Load(ByVal sender As System.Object,
                                       ByVal e As System.EventArgs) Handles MyBase.Load
        ' MyDate is worked out once here from StartDate and is then used by every ShowDate call.
        MyDate = AppClass.Get预产期(StartDate)
        Call LoadRecords()
        ' The note box grows here and in Btn_Cancel_Click, and shrinks in AddOrUpdateRecord. The
        ' three must stay paired so that the height returns to the same value after each add or
        ' edit.
        Txt_Note.Height += 21 * PubClass.myPI
    End Sub

    Private Sub LoadRecords()
        Dim i As Integer
        Dim j As Integer
        Dim myDataColumn As DataColumn
        Dim myDataTable As DataTable
        Dim strTemp() As String
        Dim strRecords() As String
        Try
            Dim ds As New DataSet
            ' Reads the file afresh on each call, so records that were not saved are dropped
            ' whenever this reloads.
            ds.ReadXml(PubClass.CurrentDirectory & "\DataBase.Xml")  '读取XML文件内容
            ' The stored string holds segments split by "%", with fields split by "/". The first
            ' segment lists the column names and each later segment is one record. The combo list
            ' and the other methods expect columns named 日期, infoToBeAdd and 编号.
            strRecords = ds.Tables(0).Rows(0).Item("infoToBeAdd").ToString.Split("%"c)
            myDataTable = New DataTable
            For i = 0 To strRecords.Length - 1
                strTemp = strRecords(i).Split("/"c)
                If i = 0 Then
                    For j = 0 To strTemp.Length - 1
                        myDataColumn = New DataColumn
                        myDataColumn.ColumnName = strTemp(j)
                        myDataColumn.Caption = myDataColumn.ColumnName
                        myDataTable.Columns.Add(myDataColumn)
                    Next
                Else
                    ' Adds an empty row and then fills it by position. A record with more fields
                    ' than the header has columns throws, and the catch below then treats the
                    ' whole load as failed.
                    myDataTable.Rows.Add(New Object() {})
                    For j = 0 To strTemp.Length - 1
                        myDataTable.Rows(myDataTable.Rows.Count - 1).Item(j) = strTemp(j)
                    Next
                End If
            Next
            ' If only the header segment exists, the table has columns but no rows, so
            ' RefreshControls takes its Count = 0 branch.
            RecordView = myDataTable.DefaultView
        Catch ex As Exception
            RecordView = Nothing
            Call RefreshControls()
            Exit Sub
        End Try
        Call RefreshControls()
        ' Selecting the first item raises SelectedIndexChanged, which shows the first record
        ' through RecordPointer.
        Cbo_RecordList.SelectedIndex = 0
    End Sub

    Private Sub RefreshControls()
        Dim i As Integer
        Dim strText As String
        '设置选择列表
        Cbo_RecordList.Items.Clear()
        If RecordView Is Nothing Then
            Cbo_RecordList.Items.Add("")
            tabExtend(False, False, True, False, False)   '设置菜单状况
            MenuIndex.Text = ""
            ' Add stays off while adding or editing, so the two modes never mix.
            Btn_Add.Enabled = Not (Newmode Or EditMode)
            Btn_Update.Enabled = False
            Btn_Del.Enabled = False
            Btn_Delall.Enabled = False
            ' Setting this raises RecordPointer on the blank item, which sets CurrentPointer to -1
            ' and leaves the note box text unchanged.
            Cbo_RecordList.SelectedIndex = 0
            If Not Newmode And Not EditMode Then
                Lbl_DateTime.Visible = False
                Lbl_Else.Visible = False
            End If
        ElseIf RecordView.Count = 0 Then
            Cbo_RecordList.Items.Add("")
            tabExtend(False, False, True, False, False)   '设置菜单状况
            MenuIndex.Text = ""
            ' With an empty but readable file, Add is offered without checking the mode flags.
            Btn_Add.Enabled = True
            Btn_Update.Enabled = False
            Btn_Del.Enabled = False
            Btn_Delall.Enabled = False
            Cbo_RecordList.SelectedIndex = 0
            If Not Newmode And Not EditMode Then
                Lbl_DateTime.Visible = False
                Lbl_Else.Visible = False
            End If
        Else
            Lbl_DateTime.Visible = True
            Lbl_Else.Visible = True
            ' Combo item i and Info(i) both match view row i, and the update, delete and
            ' navigation code relies on that order.
            ReDim Info(RecordView.Count - 1)
            For i = 0 To RecordView.Count - 1
                strText = RecordView.Item(i).Item("日期").ToString
                If strText.Length > 20 Then
                    ' Dates longer than 20 characters are cut so the list stays narrow. The
                    ' display text is all that changes; the stored value is not.
                    strText = strText.Substring(0, 20) & ""
                End If
                Cbo_RecordList.Items.Add(strText)
                Info(i) = CStr(RecordView.Item(i).Item("infoToBeAdd"))
            Next
            Btn_Add.Enabled = True
            Btn_Update.Enabled = True
            Btn_Del.Enabled = True
            Btn_Delall.Enabled = True
            tabExtend(True, True, True, True, True)   '设置菜单状况
        End If
    End Sub

    Private Sub tabExtend(ByVal bFirst As Boolean, ByVal bPre As Boolean, ByVal bIndex As Boolean, ByVal bNext As Boolean, ByVal bEnd As Boolean)
        MenuFirst.Enabled = bFirst
        MenuPre.Enabled = bPre
        MenuIndex.Enabled = bIndex
        MenuNext.Enabled = bNext
        MenuEnd.Enabled = bEnd
    End Sub

    Private WriteOnly Property RecordPointer() As Integer
        '设置访问当前序列
        Set(ByVal value As Integer)
            ' A blank item at index 0 is read as the placeholder, so no record is loaded and the
            ' pointer becomes -1.
            If Cbo_RecordList.SelectedIndex = 0 And Cbo_RecordList.Text = "" Then
                CurrentPointer = -1
            Else
                CurrentPointer = value
                Try
                    Txt_Note.Text = RecordView.Item(value).Item("infoToBeAdd").ToString
                    ' If the stored date cannot be converted, the catch clears the view and the
                    ' form falls back to the empty state.
                    ShowDate = CDate(RecordView.Item(value).Item("日期"))
                    MenuIndex.Text = CStr(value + 1) & "/" & CStr(RecordView.Count) '显示序号
                    If TC_Set.SelectedIndex <> 0 Then
                        ' Moving back to the first tab does not prompt, because
                        ' TC_Set_SelectedIndexChanged only acts when the new index is not 0.
                        TC_Set.SelectedIndex = 0
                    End If
                Catch ex As Exception
                    RecordView = Nothing
                    Call RefreshControls()
                End Try
            End If
        End Set
    End Property

    Private WriteOnly Property ShowDate() As Date
        Set(ByVal value As Date)
            '设置提示信息
            Lbl_DateTime.Text = "开始日期:" & value.Year & "年" & value.Month & "月" & value.Day & "日    "
            ' DaysFromStart is the number of days from StartDate to the shown date. For example, 1
            ' March to 15 March gives 14, and a date before StartDate gives a negative value.
            ' Btn_Save stores the week derived from it.
            DaysFromStart = CInt(DateDiff(DateInterval.Day, StartDate, value))
            Lbl_Else.Text = "收缩峰:" & CStr(AppClass.GetWeek(DaysFromStart)) & "周"
            Lbl_Else.Text &= ""
            Lbl_Else.Text &= "开始日期:" & StartDate.Year & "年" & StartDate.Month & "月" & StartDate.Day & "日"
            Lbl_Else.Text &= ""
            Lbl_Else.Text &= "" & MyDate.Year & "年" & MyDate.Month & "月" & MyDate.Day & "日"
            Lbl_Else.Text &= ""
            Lbl_Else.Text = Lbl_Else.Text & "" & AppClass.Get星座(MyDate) & ""
            Lbl_Else.Text &= ""
            ' Compares the shown date with MyDate. For example, a shown date of 10 March and a
            ' MyDate of 20 March give 10, which is appended. A shown date after MyDate takes the
            ' other branch.
            If DateDiff(DateInterval.Day, value, MyDate) < 0 Then
                Lbl_Else.Text &= ""
            Else
                Lbl_Else.Text = Lbl_Else.Text & "" & DateDiff(DateInterval.Day, value, MyDate) & ""
            End If
            Lbl_Else.Text &= ""
            Lbl_Else.Text = Lbl_Else.Text & "" & DaysFromStart & "天"
        End Set
    End Property

    Private Sub TC_Set_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TC_Set.SelectedIndexChanged
        Dim strMode As String
        ' Leaving the first tab while adding or editing ends that state. An empty note is simply
        ' cancelled, and otherwise the user chooses between saving and cancelling.
        If (Newmode Or EditMode) And Not (TC_Set.SelectedIndex = 0) Then
            If Txt_Note.Text = "" Then
                Btn_Cancel_Click(sender, e)
            Else
                strMode = ""
                If EditMode Then
                    strMode = ""
                End If
                If MessageBox.Show("" & strMode & "", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    ' If the user declines the save prompt inside Btn_Save_Click, or the note
                    ' holds a separator, the mode flags stay set.
                    Btn_Save_Click(sender, e)
                Else
                    Btn_Cancel_Click(sender, e)
                End If
            End If
        End If
    End Sub

    Public Sub AddOrUpdateRecord()
        ' Clearing the view disables navigation, Update and delete. Callers set Newmode or
        ' EditMode first, so RefreshControls also disables Add. The note text that was set before
        ' this call is kept, because the placeholder does not overwrite it.
        RecordView = Nothing
        Call RefreshControls()
        Txt_Note.Enabled = True
        Txt_Note.Height -= 21 * PubClass.myPI
        Btn_Save.Visible = True                  '可以保存
        Btn_Clear.Visible = True
        Btn_Cancel.Visible = True                '可以撤消
        TC_Set.SelectedIndex = 0                 '设置默认选项
        Txt_Note.Focus()
    End Sub

    ''' <summary>
    ''' Builds a zero-padded year-month-day string. For example, month 3 and day 5 give "-03-05"
    ''' after the year.
    ''' </summary>
    Private Function FormatDate(ByVal dtValue As Date) As String
        Dim strDate As String
        Dim strPart As String
        strDate = dtValue.Date.Year & "-"
        strPart = CStr(dtValue.Date.Month)
        If strPart.Length = 1 Then
            strPart = "0" & strPart
        End If
        strDate = strDate & strPart & "-"
        strPart = CStr(dtValue.Date.Day)
        If strPart.Length = 1 Then
            strPart = "0" & strPart
        End If
        strDate = strDate & strPart
        Return strDate
    End Function
#End Region

#Region "按钮事件"
    Private Sub Btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add.Click
        Btn_Save.Text = ""
        ' ShowDate runs with today's date so that DaysFromStart holds today's offset when the record
        ' is saved.
        ShowDate = Now.Date
        ' The new note starts with today's date written in year, month and day form.
        Txt_Note.Text = Now.Year & "年" & Now.Month & "月" & Now.Day
        Newmode = True
        AddOrUpdateRecord()
    End Sub

    Private Sub Btn_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Update.Click
        Btn_Save.Text = "修改"
        EditMode = True
        ' Reads the key from the view row with the same index as the selected combo item. The note
        ' box still holds that record's note, so the edit starts from it.
        CurrentIndex = CInt(RecordView.Item(Cbo_RecordList.SelectedIndex).Item("编号"))
        AddOrUpdateRecord()
    End Sub

    Private Sub Btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Save.Click
        If MessageBox.Show("" & Btn_Save.Text & "", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then Exit Sub
        ' Notes containing "%" or "/" are refused, because those characters split records and
        ' fields in the stored string.
        If Not (Txt_Note.Text.IndexOf("%") = -1) Or Not (Txt_Note.Text.IndexOf("/") = -1) Then
            MessageBox.Show("" & Btn_Save.Text & "", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        If Newmode Then
            ' A new record stores today's date in FormatDate form and the week derived from the
            ' DaysFromStart that Btn_Add_Click set.
            If exSQL("添加", "", FormatDate(Now), CStr(AppClass.GetWeek(DaysFromStart)), Txt_Note.Text) Then
                ' Only a successful write ends the mode and reloads. After a failure the user
                ' stays in the editor with the text intact.
                Btn_Cancel_Click(sender, e)
            End If
        Else
            If exSQL("修改", CStr(CurrentIndex), "", "", Txt_Note.Text) Then
                Btn_Cancel_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub Btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Clear.Click
        Txt_Note.Text = ""
        Txt_Note.Focus()
    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        Btn_Save.Visible = False
        Btn_Clear.Visible = False
        Btn_Cancel.Visible = False
        Txt_Note.Enabled = False
        Txt_Note.Height += 21 * PubClass.myPI
        Newmode = False
        EditMode = False
        ' The flags are cleared before reloading, so if the load fails, RefreshControls still
        ' enables Add.
        Call LoadRecords()
    End Sub

    Private Sub Btn_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Del.Click
        If MessageBox.Show("", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then Exit Sub
        ' The key is taken from the view row matching the selected combo item.
        If exSQL("删除", CStr(RecordView.Item(Cbo_RecordList.SelectedIndex).Item("编号")), "", "", "") Then
            RecordView = Nothing
            Call LoadRecords()
        End If
    End Sub

    Private Sub Btn_Delall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Delall.Click
        If MessageBox.Show("确定删除所有数据吗？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then Exit Sub
        ' An empty type makes exSQL keep only the header segment. This removes every record but
        ' keeps the column names, so the reload shows the empty state.
        If exSQL("", "", "", "", "") Then
            Call LoadRecords()
        End If
    End Sub
#End Region

#Region "Cbo_RecordList控件事件"
    Private Sub Cbo_RecordList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_RecordList.SelectedIndexChanged
        RecordPointer = Cbo_RecordList.SelectedIndex
    End Sub
#End Region

#Region "定位代码"
    Private Sub MenuFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFirst.Click
        Cbo_RecordList.SelectedIndex = 0
    End Sub

    Private Sub MenuPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPre.Click
        ' Moving back from the first record wraps around to the last one. These menus are only
        ' enabled while records are listed, so RecordView is not Nothing here.
        If RecordView.Count = 1 Then
            Cbo_RecordList.SelectedIndex = 0
        ElseIf CurrentPointer = 0 Then
            Cbo_RecordList.SelectedIndex = RecordView.Count - 1
        Else
            Cbo_RecordList.SelectedIndex = CurrentPointer - 1
        End If
    End Sub

    Private Sub MenuNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuNext.Click
        If RecordView.Count = 1 Then
            Cbo_RecordList.SelectedIndex = 0
        ElseIf CurrentPointer = RecordView.Count - 1 Then
            Cbo_RecordList.SelectedIndex = 0
        Else
            Cbo_RecordList.SelectedIndex = CurrentPointer + 1
        End If
    End Sub

    Private Sub MenuEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEnd.Click
        If RecordView.Count = 1 Then
            Cbo_RecordList.SelectedIndex = 0
        Else
            Cbo_RecordList.SelectedIndex = RecordView.Count - 1
        End If
    End Sub
#End Region

#Region "返回主窗体"
    '关闭子窗体
    Private Sub MenuReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuReturn.Click
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Change1 is the record key for 修改 and 删除. Change2, Change3 and Change4 are the date, week and
    ''' note fields for 添加. Any other type leaves only the header.
    ''' </summary>
    Private Function exSQL(ByVal exType As String, ByVal Change1 As String, Optional ByVal Change2 As String = "", Optional ByVal Change3 As String = "", Optional ByVal Change4 As String = "") As Boolean
        Dim oDataSet As DataSet
        Dim varZ As Short
        Dim bResult As Boolean
        Dim DbStr() As String
        Dim sqlValue() As String
        Dim oRow As DataRow
        oDataSet = New DataSet
        ' A missing file, table or column shows the failure message, as a failed write does.
        Try
            oDataSet.ReadXml(PubClass.CurrentDirectory & "\DataBase.Xml")
            ' The records are read again from the file, not taken from RecordView, so each change
            ' applies to the current file contents.
            sqlValue = oDataSet.Tables(0).Rows(0).Item("infoToBeAdd").ToString.Split("%"c)
        Catch ex As Exception
            MessageBox.Show(exType & "记录失败", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        End Try
        If exType = "修改" Then
            For varZ = 0 To sqlValue.Length - 1
                DbStr = sqlValue(varZ).Split("/"c)
                ' Only segments with exactly four fields are matched, so the header segment is
                ' skipped unless it has four fields and its first one equals the key. The
                ' replacement note comes from Txt_Note, not from Change4.
                If DbStr.Length = 4 Then
                    If DbStr(0) = Change1 Then
                        sqlValue(varZ) = DbStr(0) & "/" & DbStr(1) & "/" & DbStr(2) & "/" & Txt_Note.Text
                        Exit For
                    End If
                End If
            Next
        ElseIf exType = "删除" Then
            For varZ = 0 To sqlValue.Length - 1
                DbStr = sqlValue(varZ).Split("/"c)
                If DbStr.Length = 4 AndAlso DbStr(0) = Change1 Then '找到要删除的记录
                    ' The matched segment is blanked, and the rebuild in the final branch drops
                    ' every empty segment.
                    sqlValue(varZ) = ""
                    Exit For
                End If
            Next
        End If
        If exType = "添加" Then
            ' If only the header exists the new key is 0. Otherwise it is one more than the last
            ' segment's key; for example, a last segment starting "7/" gives 8.
            If sqlValue.Length = 1 Then
                oDataSet.Tables(0).Rows(0).Item("infoToBeAdd") = sqlValue(0) & "%" & 0 & "/" & Change2 & "/" & Change3 & "/" & Change4
            Else
                DbStr = sqlValue(sqlValue.Length - 1).Split("/"c)
                oRow = oDataSet.Tables(0).Rows(0)
                oRow.Item("infoToBeAdd") = oRow.Item("infoToBeAdd") & ("%" & (Int(DbStr(0)) + 1 & "/" & Change2 & "/" & Change3 & "/" & Change4))
            End If
        ElseIf exType = "" Then
            oDataSet.Tables(0).Rows(0).Item("infoToBeAdd") = sqlValue(0)
        Else
            ' Rejoins the remaining segments with "%", skipping empty ones. This covers both 修改
            ' and 删除.
            oDataSet.Tables(0).Rows(0).Item("infoToBeAdd") = ""
            For varZ = 0 To sqlValue.Length - 1
                If sqlValue(varZ) <> "" Then
                    If varZ = 0 Then
                        oDataSet.Tables(0).Rows(0).Item("infoToBeAdd") = sqlValue(varZ)
                    Else
                        oRow = oDataSet.Tables(0).Rows(0)
                        oRow.Item("infoToBeAdd") = oRow.Item("infoToBeAdd") & ("%" & sqlValue(varZ))
                    End If
                End If
            Next
        End If
        Try
            ' Overwrites the whole file with the changed DataSet. Callers reload only when this
            ' returns True.
            oDataSet.WriteXml(PubClass.CurrentDirectory & "\DataBase.Xml")
            MessageBox.Show(exType & "记录成功成功", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            bResult = True
        Catch ex As Exception
            MessageBox.Show(exType & "记录失败", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            bResult = False
        End Try
        Return bResult
    End Function
End Class
