''' <summary>
''' Keeps a running nutrition total for a list of chosen foods. Adding opens a food picker dialog,
''' scales the picked food's per-100 values by the typed weight, appends a row and adds those
''' amounts to the form-level totals. Deleting parses the row's stored amounts back out of its
''' cells, subtracts them and removes the row. Both handlers rewrite the four summary text boxes
''' after each change, so the totals only stay correct while the cell column order matches between
''' them.
''' </summary>
Public Class fm食物营养计算

    Dim RowI As Integer

    Dim mdecEnergy As Decimal
    Dim mdecProtein As Decimal
    Dim mdecFat As Decimal
    Dim mdecTang As Decimal

    Dim dbcEnergy As Decimal
    Dim dbcProtein As Decimal
    Dim dbcFat As Decimal
    Dim dbcTang As Decimal


    Dim mItem As ListViewItem
    Private Sub fm食物营养计算_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbcEnergy = 0
        dbcProtein = 0
        dbcFat = 0
        dbcTang = 0
    End Sub
    Private Sub Btn_add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_add.Click

        Dim frm As New fm选择食物

        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then

            ' A non-numeric or empty weight ends the add with no row and no change to the totals.
            If Not IsNumeric(frm.Txt_weight.Text) Or frm.Txt_weight.Text = "" Then
                frm.Dispose()
                Exit Sub
            End If

            ' The count taken before adding is the index the new row will get, e.g. 3 existing
            ' rows give index 3.
            RowI = ListView食物.Items.Count

            '添加一行
            mItem = New ListViewItem

            ListView食物.Items.Add(mItem)

            '设置cell
            ListView食物.Items(RowI).Text = frm.FoodsName
            ListView食物.Items(RowI).SubItems.Add(frm.Txt_weight.Text)

            ' Food values are per 100 units of weight, so Energy 200 with weight 150 gives 2 × 150
            ' = 300.
            mdecEnergy = (frm.Energy / 100) * CDec(frm.Txt_weight.Text)
            mdecProtein = (frm.Protein / 100) * CDec(frm.Txt_weight.Text)
            mdecFat = (frm.Fat / 100) * CDec(frm.Txt_weight.Text)
            mdecTang = (frm.Tang / 100) * CDec(frm.Txt_weight.Text)

            ' Cells go energy, tang, protein, fat, which are sub-items 2 to 5; delete reads them
            ' back by those indexes.
            ListView食物.Items(RowI).SubItems.Add(CStr(mdecEnergy))
            ListView食物.Items(RowI).SubItems.Add(CStr(mdecTang))
            ListView食物.Items(RowI).SubItems.Add(CStr(mdecProtein))
            ListView食物.Items(RowI).SubItems.Add(CStr(mdecFat))

            dbcEnergy += mdecEnergy
            dbcProtein += mdecProtein
            dbcFat += mdecFat
            dbcTang += mdecTang


            txt_热量.Text = "热量:" & CStr(dbcEnergy) & "kCal   钙:"
            Txt_蛋白.Text = "总蛋白:" & CStr(dbcProtein) & "  谷脒酸"
            Txt_脂肪.Text = "脂肪:" & CStr(dbcFat) & "  维生素C:"
            Txt_糖类.Text = "" & CStr(dbcTang) & ""

        End If
        frm.Dispose()
    End Sub

    Private Sub bt_del_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_del.Click
        Dim i As Integer
        If ListView食物.FocusedItem Is Nothing Then Exit Sub

        i = ListView食物.FocusedItem.Index
        If MessageBox.Show("是否删除配餐中的  '" + (ListView食物.Items(i).Text).Trim + "'  ?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.No Then Exit Sub

        ' Totals are reduced by the row's own displayed amounts, parsed with CDec, so they undo
        ' exactly what add contributed.
        dbcEnergy -= CDec(ListView食物.Items(i).SubItems(2).Text.Trim)
        dbcTang -= CDec(ListView食物.Items(i).SubItems(3).Text.Trim)
        dbcProtein -= CDec(ListView食物.Items(i).SubItems(4).Text.Trim)
        dbcFat -= CDec(ListView食物.Items(i).SubItems(5).Text.Trim)

        ' The row is removed only after its cells have been read.
        ListView食物.Items.RemoveAt(i)

        txt_热量.Text = "热量:" & CStr(dbcEnergy) & "kCal   钙:"
        Txt_蛋白.Text = "总蛋白:" & CStr(dbcProtein) & "  谷脒酸"
        Txt_脂肪.Text = "脂肪:" & CStr(dbcFat) & "  维生素C:"
        Txt_糖类.Text = "" & CStr(dbcTang) & ""

    End Sub

    Private Sub MenuItem_Return_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub
End Class
