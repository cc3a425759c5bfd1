''' <summary>
''' Exercises two PubClass helpers. CheckInput trims the text and accepts only a number inside the
''' inclusive range, and only a whole number when the last flag is True; otherwise it shows one
''' dialog naming the field and the range. GetTable turns §-separated strings into a DataTable.
''' </summary>
Public Class PubClassTests

    <Fact>
    Public Sub CheckInputTakesNumbersInRangeAndNamesFieldAndRangeOtherwise()
        Dim ok As Boolean
        Dim d = Dialogs.Answer(Sub() ok = PubClass.CheckInput("体重", " 70 ", 1, 180, True))
        Assert.True(ok)
        Assert.Empty(d.Texts)
        Assert.True(PubClass.CheckInput("重量", "0.5", 0.1D, 10000, False))
        Assert.True(PubClass.CheckInput("体重", "180", 1, 180, True))

        For Each bad In {"70.5", "0", "181", "", "abc"}
            d = Dialogs.Answer(Sub() ok = PubClass.CheckInput("体重", bad, 1, 180, True))
            Assert.False(ok)
            Assert.Contains("体重", d.Texts.Single())
            Assert.Contains("1～180", d.Texts.Single())
        Next
        d = Dialogs.Answer(Sub() ok = PubClass.CheckInput("重量", "0.05", 0.1D, 10000, False))
        Assert.False(ok)
    End Sub

    <Fact>
    Public Sub GetTableTakesNamesFromTheFirstElementAndARowFromEachLater()
        Dim table = PubClass.GetTable({"周数§体重之差", "8§0.2", "10"})
        Assert.Equal({"周数", "体重之差"}, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal("0.2", table.Rows(0)("体重之差"))
        Assert.Equal("10", table.Rows(1)("周数"))
        Assert.True(table.Rows(1).IsNull("体重之差"))
        ' A row with more values than there are columns makes GetTable throw, while a shorter row
        ' leaves its remaining cells null.
        Assert.ThrowsAny(Of ArgumentException)(Sub() PubClass.GetTable({"a", "1§2"}))
    End Sub
End Class
