Imports System.IO

''' <summary>
''' The pregnancy diary, each test on its own copy of DataBase.Xml.
''' </summary>
Public Class DiaryTests
    Implements IDisposable

    ''' <summary>
    ''' This is read before the constructor changes PubClass.CurrentDirectory, so Dispose can
    ''' restore the program folder for later tests.
    ''' </summary>
    Private ReadOnly programDirectory As String = PubClass.CurrentDirectory
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own random temp folder.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub New()
        File.Copy(Path.Combine(programDirectory, "DataBase.Xml"), Path.Combine(folder, "DataBase.Xml"))
        ' Pointing the shared folder at the copy makes the diary and Stored use it, so saves land
        ' in the copy.
        PubClass.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        PubClass.CurrentDirectory = programDirectory
    End Sub

    Private Shared Function OpenDiary() As fmUserRecord_Good
        ' A start 140 days before today puts every stored record in week 20 (140 / 7).
        Dim form As New fmUserRecord_Good With {.StartDate = Now.Date.AddDays(-140)}
        form.Show()
        Return form
    End Function

    ''' <summary>Clicks a button of the 设置 tab, as a user does after choosing that tab.</summary>
    Private Shared Sub ClickSetting(ByVal form As fmUserRecord_Good, ByVal button As Button)
        form.TC_Set.SelectedTab = form.TP_Set
        button.PerformClick()
    End Sub

    ''' <summary>Adds (or, after Btn_Update, edits) a note and confirms the save.</summary>
    Private Shared Function Save(ByVal form As fmUserRecord_Good, ByVal note As String) As Dialogs
        form.Txt_Note.Text = note
        ' Dialogs.Yes answers the save confirmation, and the last recorded text is the outcome
        ' message.
        Return Dialogs.Answer(Sub() form.Btn_Save.PerformClick(), Dialogs.Yes)
    End Function

    Private Shared Function Stored() As String
        Dim ds As New DataSet
        ds.ReadXml(PubClass.CurrentDirectory & "\DataBase.Xml")
        ' All records live in one cell, with fields split by "/" and records by "%" and the column
        ' header first, so one string shows the whole store.
        Return CStr(ds.Tables(0).Rows(0)("infoToBeAdd"))
    End Function

    <Fact>
    Public Sub AddEditDeleteAndDeleteAllKeepRecords()
        Dim form = OpenDiary()
        Dim today = Now.ToString("yyyy-MM-dd")
        ClickSetting(form, form.Btn_Add)
        Assert.Equal("添加记录成功成功", Save(form, "第一条").Texts.Last())
        Assert.Equal("1/1", form.MenuIndex.Text)
        Assert.Equal(today, form.Cbo_RecordList.Text)
        Assert.Equal("第一条", form.Txt_Note.Text)
        Assert.Contains("开始日期:" & Now.Year & "年" & Now.Month & "月" & Now.Day & "日", form.Lbl_DateTime.Text)
        ClickSetting(form, form.Btn_Add)
        Save(form, "第二条")
        ' Records are numbered from 0 in the order they were saved.
        Assert.Equal("编号/日期/孕周/infoToBeAdd%0/" & today & "/20/第一条%1/" & today & "/20/第二条", Stored())

        form.Cbo_RecordList.SelectedIndex = 1
        ClickSetting(form, form.Btn_Update)
        ' After Btn_Update, the save rewrites the selected record instead of adding one.
        Save(form, "改过")
        form.Cbo_RecordList.SelectedIndex = 1
        Assert.Equal("改过", form.Txt_Note.Text)

        form.Cbo_RecordList.SelectedIndex = 0
        ' Deleting the first record leaves the edited one as the only entry.
        Dialogs.Answer(Sub() ClickSetting(form, form.Btn_Del), Dialogs.Yes)
        Assert.Equal("1/1", form.MenuIndex.Text)
        Assert.Equal("改过", form.Txt_Note.Text)
        form.Close()

        ' A restart reads the same records back.
        form = OpenDiary()
        ' A new form reads the copy back and shows its one record at once.
        Assert.Equal(1, form.Cbo_RecordList.Items.Count)
        Assert.Equal("改过", form.Txt_Note.Text)

        Dialogs.Answer(Sub() ClickSetting(form, form.Btn_Delall), Dialogs.Yes)
        Assert.Equal("编号/日期/孕周/infoToBeAdd", Stored())
        ' With no records left, deletion is switched off.
        Assert.False(form.Btn_Del.Enabled)
        ClickSetting(form, form.Btn_Add)
        Save(form, "重新开始")
        Assert.Equal("1/1", form.MenuIndex.Text)
        Assert.Equal("重新开始", form.Txt_Note.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub NavigationMovesThroughTheListAndWraps()
        Dim form = OpenDiary()
        For Each note In {"一", "二", "三"}
            ClickSetting(form, form.Btn_Add)
            Save(form, note)
        Next
        Dim seen As New List(Of String)
        For Each item In {form.MenuEnd, form.MenuNext, form.MenuNext, form.MenuPre, form.MenuPre, form.MenuFirst}
            item.PerformClick()
            seen.Add(form.MenuIndex.Text & form.Txt_Note.Text)
        Next
        ' Next from the last record wraps to the first, and Pre from the first wraps to the last.
        Assert.Equal({"3/3三", "1/3一", "2/3二", "1/3一", "3/3三", "1/3一"}, seen)
        form.Close()
    End Sub

    <Fact>
    Public Sub AddStaysOffWhileAnEditIsOpen()
        Dim form = OpenDiary()
        ClickSetting(form, form.Btn_Add)
        Save(form, "一")
        ClickSetting(form, form.Btn_Update)
        ' Leaving the note tab asks to save; declining the confirmation keeps the edit open.
        Dialogs.Answer(Sub() form.TC_Set.SelectedTab = form.TP_Set, Dialogs.Yes, Dialogs.No)
        ' With the edit still open, this click adds no record, as the single stored entry checked
        ' below shows.
        form.Btn_Add.PerformClick()
        form.TC_Set.SelectedIndex = 0
        Save(form, "改")
        Assert.Equal("编号/日期/孕周/infoToBeAdd%0/" & Now.ToString("yyyy-MM-dd") & "/20/改", Stored())
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveWithoutTheDataFileShowsTheFailure()
        Dim form = OpenDiary()
        ClickSetting(form, form.Btn_Add)
        ' The file is removed after add mode starts, so the save itself fails.
        File.Delete(Path.Combine(PubClass.CurrentDirectory, "DataBase.Xml"))
        Assert.Equal("添加记录失败", Save(form, "一").Texts.Last())
        ' The save button stays so the note can be saved again.
        Assert.True(form.Btn_Save.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub NoteWithASeparatorIsRefused()
        Dim form = OpenDiary()
        For Each note In {"a%b", "a/b"}
            ClickSetting(form, form.Btn_Add)
            Dim d = Save(form, note)
            ' Each note holds one of the store's separators. Saving it opens two windows and
            ' leaves the store empty, as checked after the loop.
            Assert.Equal(2, d.Texts.Count)
            Assert.True(form.Btn_Save.Visible)
            ' Cancel ends add mode before the next note.
            form.Btn_Cancel.PerformClick()
        Next
        Assert.Equal("编号/日期/孕周/infoToBeAdd", Stored())
        form.Close()
    End Sub
End Class
