Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As MainForm

    Public Sub New()
        Global.ReadLog.My.Settings.Language = 0
        Global.ReadLog.My.Settings.Series0 = 21
        Global.ReadLog.My.Settings.Series1 = -1
        Global.ReadLog.My.Settings.Series2 = -1
        form = New MainForm()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    <Theory>
    <InlineData("mnuEnglish", "Read Log", "File", "Mains UAB", 1, "Emergency Stop")>
    <InlineData("mnuTraditional", "讀取記錄", "檔案", "市電UAB", 2, "緊急停機報警")>
    Public Sub Choosing_a_language_switches_the_window_the_quantities_and_the_alarm_names(
            item As String, title As String, file As String, firstRow As String, language As Byte, emergencyStop As String)
        form.mnuLanguage.DropDownItems(item).PerformClick()

        Assert.Equal(title, form.Text)
        Assert.Equal(file, form.mnuFile.Text)
        Assert.Equal(firstRow, form.lvwItem.Items(0).Text)
        Assert.Equal(language, Global.ReadLog.My.Settings.Language)
        Assert.Equal(emergencyStop, GetActionName(16))
        Assert.True(form.lvwItem.Items(21).Checked)
    End Sub

    <Fact>
    Public Sub SetLanguage_with_an_unknown_culture_returns_False_and_leaves_the_texts()
        Assert.Equal("读取记录", form.Text)

        Assert.False(LanguageHelper.SetLanguage("no-such-culture-name", form))
        Assert.Equal("读取记录", form.Text)
        Assert.Equal("文件", form.mnuFile.Text)
    End Sub

    <Fact>
    Public Sub Checking_rows_stores_them_in_the_free_series_and_a_fourth_check_is_undone()
        Dim items = form.lvwItem.Items
        Assert.True(items(21).Checked)
        Assert.Equal(0, CType(items(21).Tag, Item_Info).Series_ID)

        items(3).Checked = True
        items(5).Checked = True
        items(7).Checked = True
        Assert.Equal(3, CInt(Global.ReadLog.My.Settings.Series1))
        Assert.Equal(5, CInt(Global.ReadLog.My.Settings.Series2))
        Assert.False(items(7).Checked)
        Assert.Equal(-1, CType(items(7).Tag, Item_Info).Series_ID)

        items(21).Checked = False
        Assert.Equal(-1, CInt(Global.ReadLog.My.Settings.Series0))
        Assert.Equal(-1, CType(items(21).Tag, Item_Info).Series_ID)
        items(7).Checked = True
        Assert.Equal(7, CInt(Global.ReadLog.My.Settings.Series0))
        Assert.Equal(0, CType(items(7).Tag, Item_Info).Series_ID)

        form.mnuEnglish.PerformClick()
        Assert.True(form.lvwItem.Items(3).Checked)
        Assert.Equal(2, CType(form.lvwItem.Items(5).Tag, Item_Info).Series_ID)
        Assert.False(form.lvwItem.Items(21).Checked)
    End Sub
End Class
