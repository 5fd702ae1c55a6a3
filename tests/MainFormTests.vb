''' <summary>
''' Drives a live MainForm. The constructor resets the language and series settings before building
''' and showing the form, because the modules and My.Settings persist between tests. Each test
''' clicks menus, checks rows, or writes a temporary log with WriteLog and loads it with OpenLog. It
''' then asserts on the list views, the settings and the module state (InitValue, DisplayData,
''' GetActionName). Dispose closes the form and deletes the temporary file.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As MainForm
    ''' <summary>
    ''' GetTempFileName creates an empty file, so every test instance gets its own path, and Dispose
    ''' removes it.
    ''' </summary>
    Private ReadOnly fileName As String = IO.Path.GetTempFileName()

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
        IO.File.Delete(fileName)
    End Sub

    <Theory>
    <InlineData("mnuEnglish", "Read Log", "File", "Mains UAB", 1, "Emergency Stop")>
    <InlineData("mnuTraditional", "讀取記錄", "檔案", "市電UAB", 2, "緊急停機報警")>
    Public Sub Choosing_a_language_switches_the_window_the_quantities_and_the_alarm_names(
            item As String, title As String, file As String, firstRow As String, language As Byte, emergencyStop As String)
        ' Items are looked up by their control name. PerformClick runs the same handler as a user
        ' click.
        form.mnuLanguage.DropDownItems(item).PerformClick()

        Assert.Equal(title, form.Text)
        Assert.Equal(file, form.mnuFile.Text)
        Assert.Equal(firstRow, form.lvwItem.Items(0).Text)
        Assert.Equal(language, Global.ReadLog.My.Settings.Language)
        Assert.Equal(emergencyStop, GetActionName(16))
        ' The checked row survives the rebuild of the list in the new language.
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

        ' Rows 3 and 5 take the free series 1 and 2. With all three series in use, checking row 7
        ' is undone and its Series_ID stays -1.
        items(3).Checked = True
        items(5).Checked = True
        items(7).Checked = True
        Assert.Equal(3, CInt(Global.ReadLog.My.Settings.Series1))
        Assert.Equal(5, CInt(Global.ReadLog.My.Settings.Series2))
        Assert.False(items(7).Checked)
        Assert.Equal(-1, CType(items(7).Tag, Item_Info).Series_ID)

        ' Unchecking frees series 0, and the next check takes that freed slot.
        items(21).Checked = False
        Assert.Equal(-1, CInt(Global.ReadLog.My.Settings.Series0))
        Assert.Equal(-1, CType(items(21).Tag, Item_Info).Series_ID)
        items(7).Checked = True
        Assert.Equal(7, CInt(Global.ReadLog.My.Settings.Series0))
        Assert.Equal(0, CType(items(7).Tag, Item_Info).Series_ID)

        ' The rebuilt list restores checks from the settings: rows 3 and 5 stay checked, while row
        ' 21, now unchecked, does not.
        form.mnuEnglish.PerformClick()
        Assert.True(form.lvwItem.Items(3).Checked)
        Assert.Equal(2, CType(form.lvwItem.Items(5).Tag, Item_Info).Series_ID)
        Assert.False(form.lvwItem.Items(21).Checked)
    End Sub

    ''' <summary>
    ''' Writes a log of the given model with one record per array; each array sets the raw words
    ''' at the positions it pairs with values, {position, value, position, value, ...}.
    ''' </summary>
    Private Sub WriteLog(ByVal model As String, ByVal ParamArray records()() As Integer)
        ' The first line holds the model name. Every record line holds DataCount comma-separated
        ' words, and positions not named stay 0.
        Dim lines As New List(Of String) From {model & ",1,2"}
        For Each record In records
            Dim words(DataCount - 1) As Integer
            For i As Integer = 0 To record.Length - 1 Step 2
                words(record(i)) = record(i + 1)
            Next
            lines.Add(String.Join(",", words))
        Next
        IO.File.WriteAllLines(fileName, lines)
    End Sub

    <Fact>
    Public Sub OpenLog_lists_each_record_with_the_chosen_quantities_scaled_once()
        ' Word 64 is stored in hundredths, so 5002 shows as 50.02 once SetValue divides it by 100.
        ' Word 141 is not scaled.
        WriteLog("HGM9560", {141, 1500, 64, 5002}, {141, 1480, 64, 4998})
        form.OpenLog(fileName)

        Assert.Equal("HGM9560", InitValue(0))
        Assert.Equal("母排过频停机", GetActionName(20))
        Dim rows = form.lvwData.Items
        Assert.Equal(2, rows.Count)
        Assert.Equal("发动机转速", form.lvwData.Columns(1).Text)
        Assert.Equal({"1", "1500"}, {rows(0).Text, rows(0).SubItems(1).Text})
        Assert.Equal({"2", "1480"}, {rows(1).Text, rows(1).SubItems(1).Text})

        ' A quantity checked after the load shows the values scaled once, not again.
        form.lvwItem.Items(6).Checked = True
        Assert.Equal("市电频率", form.lvwData.Columns(2).Text)
        ' Checking a row after the load must not scale again, which would give 0.5002.
        Assert.Equal("50.02", form.lvwData.Items(0).SubItems(2).Text)
        Assert.Equal("49.98", form.lvwData.Items(1).SubItems(2).Text)
    End Sub

    <Fact>
    Public Sub Selecting_a_record_lists_its_named_bits_with_their_class_in_the_chosen_language()
        ' The first record is all zeros. The second sets bit 0 of words 1 and 43 and every bit of
        ' word 46.
        WriteLog("HGM9560", {}, {1, &H1, 43, &H1, 46, &HFFFF})
        form.OpenLog(fileName)
        form.lvwData.Items(1).Selected = True

        Dim alarms = form.lvwAlarm.Items
        Assert.Equal(2, alarms.Count)
        Assert.Equal({"紧急停机报警", "报警停机"}, {alarms(0).Text, alarms(0).SubItems(1).Text})
        Assert.Equal("市电正常", alarms(1).Text)
        ' This entry has no class column.
        Assert.Equal(1, alarms(1).SubItems.Count)

        form.mnuEnglish.PerformClick()
        Assert.Equal("Engine Speed", form.lvwData.Columns(1).Text)
        Assert.Equal("Emergency Stop", form.lvwAlarm.Items(0).Text)
    End Sub

    <Theory>
    <InlineData(DataCount - 1, 0)>
    <InlineData(DataCount, 65536)>
    Public Sub OpenLog_throws_on_a_bad_record_and_keeps_the_log_before(count As Integer, lastValue As Integer)
        WriteLog("HGM9560", {141, 1500}, {141, 1480})
        form.OpenLog(fileName)
        ' One case is a record one word short. The other has DataCount words, with the last set to
        ' 65536, which does not fit in 16 bits.
        Dim words(count - 1) As Integer
        words(count - 1) = lastValue
        IO.File.WriteAllLines(fileName, {"HGM9120", "", String.Join(",", words)})

        Dim ex = Assert.Throws(Of FormatException)(Sub() form.OpenLog(fileName))
        Assert.StartsWith("Line 3 ", ex.Message)
        ' A failed load leaves the model name, the rows and the already scaled DisplayData of the
        ' earlier log.
        Assert.Equal("HGM9560", InitValue(0))
        Assert.Equal(2, form.lvwData.Items.Count)
        Assert.Equal(1480, DisplayData(1, 141))
    End Sub
End Class
