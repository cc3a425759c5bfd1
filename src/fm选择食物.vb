Option Explicit
Public Class fm选择食物
    ''' <summary>
    ''' Built once in the Load handler, and every search reuses this table's DefaultView, so each
    ''' new filter replaces the one before it instead of narrowing it.
    ''' </summary>
    Dim FoodsAllTable As DataTable
    Dim FoodsView As DataView
    Dim curr As Integer = 0
    ''' <summary>
    ''' These public fields are the dialog's result for the caller, and only Btn_add_Click fills
    ''' them, just before it sets DialogResult to OK.
    ''' </summary>
    Public FoodsName As String
    Public FoodsWeight As Double
    Public Energy As Double
    Public Protein As Double
    Public Fat As Double
    Public Tang As Double
    ''' <summary>
    ''' The loading dialog is shown in the constructor, before InitializeComponent, so it stays
    ''' visible while Load builds the table, and GetTable closes it after the last element.
    ''' </summary>
    Dim myloaddialog As fmLoadData

    Public Sub New()
        MyBase.New()
        myloaddialog = New fmLoadData
        myloaddialog.Show()
        myloaddialog.Refresh()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub fm选择食物_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PubClass.SetTextBoxAsDigitalInput(Txt_code, "")
        PubClass.SetTextBoxAsDigitalInput(Txt_weight, "")
        FoodsAllTable = GetTable(PubClass.myArrayFoods)
    End Sub

    ''' <summary>
    ''' Element 0 of the array, split on "§", gives the column names. Each later element becomes one
    ''' row, with its fields set by position. An empty array adds no columns or rows, but the
    ''' loading dialog is still closed.
    ''' </summary>
    Function GetTable(ByVal DataArray() As String) As DataTable
        Dim result As New DataTable
        Dim colnum As Integer
        Dim i As Integer
        Dim j As Integer
        Dim myDataColumn As DataColumn
        Dim DataCols() As String
        Dim currpercent As Int16
        For i = 0 To DataArray.Length - 1
            DataCols = DataArray(i).Split("§")
            If i = 0 Then
                For colnum = 0 To DataCols.Length - 1
                    myDataColumn = New DataColumn
                    myDataColumn.ColumnName = DataCols(colnum)
                    myDataColumn.Caption = myDataColumn.ColumnName
                    '增加一列   
                    result.Columns.Add(myDataColumn)
                Next
            Else
                result.Rows.Add()
                For j = 0 To DataCols.Length - 1
                    result.Rows(result.Rows.Count - 1)(j) = DataCols(j)
                Next
            End If
            ' The label width grows in proportion to the elements processed. For example, with 4
            ' elements and a dialog width of 202, it goes 50, 100, 150, 200. It is only widened,
            ' never shrunk.
            currpercent = (i + 1) / DataArray.Length * (myloaddialog.Width - 2)
            If currpercent > myloaddialog.Lbl_info.Width Then
                myloaddialog.Lbl_info.Width = currpercent
                myloaddialog.Refresh()
            End If
        Next
        myloaddialog.Close()
        Return result
    End Function

    Private Sub gridviewfilter(ByVal s As String, Optional ByVal iscontain As Boolean = False, Optional ByVal isstartswith As Boolean = True)
        ' Single quotes are doubled so the text stays inside the RowFilter string literal.
        If s IsNot Nothing Then s = s.Replace("'", "''")
        FoodsView = FoodsAllTable.DefaultView
        If iscontain Then
            ' A class's codes are its number followed by two digits.
            FoodsView.RowFilter = "[序号] like '" & s & "*' and len([序号]) = " & (s.Length + 2)
        Else
            If isstartswith Then
                FoodsView.RowFilter = "[序号] like '" & s & "*'"
            Else
                ' The wildcard is only at the front, so this keeps names that end with s.
                FoodsView.RowFilter = "[名称] like '*" & s & "'"
            End If
        End If
    End Sub

    Private Sub Btn_select_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_select.Click
        ' The grid is unbound first, so the style is remapped before the grid is bound to the new
        ' view below.
        DataGrid食物列表.DataSource = Nothing
        If TabControlSelectType.SelectedIndex = 2 Then
            ' Codes from 101 to 2011 pass the check. The trimmed text is converted into the
            ' Integer curr and then used as a code prefix, so 101 also matches longer codes that
            ' begin with 101.
            If PubClass.CheckInput("序号", Txt_code.Text, 101, 2011, True) Then curr = Txt_code.Text.Trim() Else Exit Sub
            gridviewfilter(curr, False, True)
        ElseIf TabControlSelectType.SelectedIndex = 1 Then
            If Txt_食物名称.Text <> "" Then
                gridviewfilter(Txt_食物名称.Text.Trim(), False, False)
            Else
                MessageBox.Show(" 查询条目不能为空 ", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf TabControlSelectType.SelectedIndex = 0 Then
            If Cbo_Class.Text <> "" Then
                ' The combo index is zero-based, so the first class maps to code prefix 1.
                gridviewfilter(Cbo_Class.SelectedIndex + 1, True, True)
            Else
                MessageBox.Show(" 查询条目不能为空 ", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        Else
            MessageBox.Show(" 请选择查询方式 ", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' The header row must contain the columns "序号" and "名称". The style is mapped before the
        ' grid is bound, since binding is when the grid takes up its columns.
        DataGrid食物列表.TableStyles(0).MappingName = FoodsView.Table.TableName
        DataGrid食物列表.TableStyles(0).GridColumnStyles(0).MappingName = "序号"
        DataGrid食物列表.TableStyles(0).GridColumnStyles(1).MappingName = "名称"
        DataGrid食物列表.DataSource = FoodsView
        If FoodsView.Count = 0 Then
            MessageBox.Show("结果集内容为空", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Sub Btn_add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_add.Click
        ' CurrentRowIndex is -1 when the grid has no current row.
        If DataGrid食物列表.CurrentRowIndex <> -1 Then
            If PubClass.CheckInput("重量", Txt_weight.Text, 0.1D, 10000, False) Then
                ' Columns are read by position: 1 is the name and 2 to 5 are the nutrient values.
                ' The row is taken from the filtered view, so CurrentRowIndex matches the grid's
                ' row order.
                FoodsName = FoodsView.Item(DataGrid食物列表.CurrentRowIndex)(1).ToString
                FoodsWeight = Txt_weight.Text
                Energy = FoodsView.Item(DataGrid食物列表.CurrentRowIndex)(2).ToString
                Protein = FoodsView.Item(DataGrid食物列表.CurrentRowIndex)(3).ToString
                Fat = FoodsView.Item(DataGrid食物列表.CurrentRowIndex)(4).ToString
                Tang = FoodsView.Item(DataGrid食物列表.CurrentRowIndex)(5).ToString
                ' Setting DialogResult closes a modal form and returns OK to the caller of
                ' ShowDialog.
                Me.DialogResult = DialogResult.OK
            End If
        Else
            MessageBox.Show(" 请选择食物", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End If
    End Sub


    Private Sub Btn_return_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_return.Click
        ' Cancel leaves the public result fields as they were.
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
