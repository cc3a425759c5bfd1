' A two-step picker dialog that first lists the first eight entries of PubClass.myArraySports,
' each split on "§", using field 0 as the name and field 2 as a code. Picking a list item collects
' the later entries (index 8 onward) whose field 1 equals that code, binds them to the grid, and
' swaps the list for the grid with OK enabled. Return steps back from grid to list, or cancels
' when the list is already showing. OK copies the current grid row into the public fields, which
' the caller reads after an OK result.
Partial Public Class fmAddSport

    Public Sub New()
        MyBase.New()

        '该调用是 Windows Form 设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    Public myid As String
    Public mySportName As String
    ''' <summary>
    ''' SelectedIndexChanged creates a new style in this field before AddColumn adds columns to it.
    ''' </summary>
    Private MytableStyle As DataGridTableStyle
    Private textcol1 As DataGridTextBoxColumn  ' 注意是GRID

    '动态生成列表 Listview
    Private Sub fmAddSport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As DataView
        Dim code As String
        Dim i As Integer
        Dim item As ListViewItem
        Dim index As Int16
        Dim typeName As String
        Dim iArray() As String
        Dim Mytable As DataTable
        Dim j As Integer

        Mytable = New DataTable
        Mytable.Columns.Add(New DataColumn("运动类型"))
        Mytable.Columns.Add(New DataColumn("代号"))

        ' Each of these entries needs at least three §-separated fields, or iArray(2) throws;
        ' "A§x§3" becomes the row ("A", "3").
        For i = 0 To 7
            iArray = PubClass.myArraySports(i).Split("§"c)
            Mytable.Rows.Add(New Object() {})
            Mytable.Rows(Mytable.Rows.Count - 1)("运动类型") = iArray(0)
            Mytable.Rows(Mytable.Rows.Count - 1)("代号") = iArray(2)
        Next i

        ds = Mytable.DefaultView

        For j = 0 To ds.Count - 1
            ' The count is taken before Add, so index points at the item about to be appended.
            index = CShort(ListViewClass.Items.Count)
            item = New ListViewItem
            Me.ListViewClass.Items.Add(item)
            typeName = ds(j).Item("运动类型").ToString
            code = ds(j).Item("代号").ToString
            ListViewClass.Items(index).Text = typeName
            ListViewClass.Items(index).SubItems.Add(code)
        Next j

    End Sub

    Private Sub ListViewClass_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewClass.SelectedIndexChanged
        Dim i As Integer
        Dim mytextINT As Int16
        Dim iArray() As String
        Dim mytable As DataTable

        ' If no item has focus or its code is not a number, the handler returns and the list stays
        ' shown.
        Try
            Dim iIndex As Int16 = CShort(Me.ListViewClass.FocusedItem.Index)
            mytextINT = CShort(Me.ListViewClass.Items(iIndex).SubItems(1).Text)
        Catch ex As Exception
            Return
        End Try

        mytable = New DataTable
        mytable.Columns.Add(New DataColumn("运动类型"))
        mytable.Columns.Add(New DataColumn("速度"))

        For i = 8 To PubClass.myArraySports.Length - 1
            iArray = PubClass.myArraySports(i).Split("§"c)
            ' A field 1 of "3" matches code 3; a non-numeric field 1 throws here, outside the Try.
            If CDbl(iArray(1)) = mytextINT Then
                mytable.Rows.Add(New Object() {})
                mytable.Rows(mytable.Rows.Count - 1)("运动类型") = iArray(0)
                mytable.Rows(mytable.Rows.Count - 1)("速度") = iArray(2)
            End If
        Next i

        Me.DataGrid1.DataSource = mytable

        MytableStyle = New DataGridTableStyle
        MytableStyle.MappingName = mytable.TableName

        ' Widths are fractions of the grid width, so a 200-pixel grid gives columns of 40 and 140.
        AddColumn("运动类型", "运动类型", CShort(Me.DataGrid1.Width * 0.2))
        AddColumn("速度", "速度", CShort(Me.DataGrid1.Width * 0.7))

        ' Each selection builds a new style, so the old ones are cleared to leave only this one.
        Me.DataGrid1.TableStyles.Clear()
        Me.DataGrid1.TableStyles.Add(MytableStyle)

        Me.ListViewClass.Visible = False
        Me.MenuItem_OK.Enabled = True
        Me.DataGrid1.Visible = True
    End Sub

    Private Sub AddColumn(ByVal headText As String, ByVal mappingName As String, ByVal _
  width As Short)

        textcol1 = New DataGridTextBoxColumn
        textcol1.HeaderText = headText
        textcol1.MappingName = mappingName
        textcol1.Width = width
        MytableStyle.GridColumnStyles.Add(textcol1)

    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click

        '首先判断是否是DataGrid,如果是则变为Listview,
        If Me.ListViewClass.Visible = True Then
            ' Setting DialogResult closes the modal form with Cancel.
            DialogResult = DialogResult.Cancel
        Else
            Me.DataGrid1.Visible = False
            Me.ListViewClass.Visible = True
            Me.MenuItem_OK.Enabled = False
        End If

    End Sub

    Private Sub MenuItem_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_OK.Click
        Try
            ' The id goes to myid and the speed's text to mySportName; if no row can be read, the
            ' window stays open.
            myid = DataGrid1(DataGrid1.CurrentRowIndex, 0).ToString
            mySportName = DataGrid1(DataGrid1.CurrentRowIndex, 1).ToString
            DialogResult = DialogResult.OK
        Catch ex As Exception

        End Try

    End Sub

End Class
