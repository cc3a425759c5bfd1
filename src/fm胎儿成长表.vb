''' <summary>
''' On load, fills DataGrid1 with a table from PubClass.GetTable and applies grid styling; the exit
''' menu closes the form.
''' </summary>
Public Class fm胎儿成长表
    Inherits System.Windows.Forms.Form

    Private GrowthTable As DataTable

    Private Sub fm胎儿成长表_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GrowthTable = PubClass.GetTable(PubClass.myWeekWeightHeight)
        DataGrid1.DataSource = GrowthTable
        ' Each of the three widths is 30% of the grid width, so a 500-pixel grid gives 150 per
        ' column.
        PubClass.SetDataGridStyle(DataGrid1, New String() {"描述", "VerticalGridLines", "HeaderBackColor"}, CShort(DataGrid1.Width * 0.3), _
                   CShort(DataGrid1.Width * 0.3), CShort(DataGrid1.Width * 0.3))
    End Sub

    Private Sub MenuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuExit.Click
        Me.Close()
    End Sub
End Class
