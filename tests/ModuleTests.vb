''' <summary>
''' These xUnit tests set the shared module state the routines read (the language setting,
''' InitValue, DisplayData, BitData) and then check what the routines build or rewrite. None of the
''' routines under test takes its inputs as arguments, so each test assigns that state before the
''' call it checks.
''' </summary>
Public Class ModuleTests

    <Theory>
    <InlineData(0, "市电UAB")>
    <InlineData(2, "市電UAB")>
    <InlineData(5, "Mains UAB")>
    Public Sub Add_Item_fills_the_quantities_in_the_language_of_the_setting(language As Byte, firstName As String)
        Global.ReadLog.My.Settings.Language = language
        Using lvw As New ListView()
            ' A second call still yields 29 rows, which checks that repeating Add_Item does not
            ' append another set.
            Add_Item(lvw)
            Add_Item(lvw)

            Assert.Equal(29, lvw.Items.Count)
            Assert.Equal(firstName, lvw.Items(0).Text)
            ' Row 21's Tag should carry its own row number, the 发动机转速 entry and a Series_ID of -1.
            Dim info As Item_Info = lvw.Items(21).Tag
            Assert.Equal(21, info.ListviewItem_ID)
            Assert.Equal(CInt(Enum_Item_Index.发动机转速), CInt(info.ArrItem_Index))
            Assert.Equal(-1, info.Series_ID)
        End Using
    End Sub

    <Fact>
    Public Sub AlarmName_names_the_entries_for_the_language_and_the_model()
        Global.ReadLog.My.Settings.Language = 0
        InitValue(0) = "HGM9560"
        AlarmName()
        Assert.Equal("母排过频停机", GetActionName(20))
        Assert.Equal("失磁故障报警停机", GetActionName(39))
        ' The table runs to 751, but entries 720 to 751 stay Nothing under this model.
        Assert.Equal(751, GetActionName.GetUpperBound(0))
        For i As Integer = 720 To 751
            Assert.Null(GetActionName(i))
        Next

        ' With the language unchanged, switching the model alone changes entries 20 and 39.
        InitValue(0) = "HGM9120"
        AlarmName()
        Assert.Equal("发电过频停机", GetActionName(20))
        Assert.Equal("燃油泄漏故障", GetActionName(39))

        Global.ReadLog.My.Settings.Language = 1
        AlarmName()
        Assert.Equal("Emergency Stop", GetActionName(16))
        Assert.Equal("Fuel Usage Shutdown", GetActionName(39))
    End Sub

    <Fact>
    Public Sub AlarmName_leaves_the_table_empty_for_an_unknown_language()
        Global.ReadLog.My.Settings.Language = 3
        AlarmName()
        ' Language 3 leaves every entry Nothing.
        Assert.All(GetActionName, Sub(name) Assert.Null(name))
    End Sub

    <Fact>
    Public Sub HGM_Action_Init_gives_each_run_its_class()
        HGM_Action_Init()
        Assert.Equal(543, ActionType.GetUpperBound(0))
        ' Each pair is {index, class}, and both ends of each run are tested: 0–175 → 0, 176–239 →
        ' 1, 240–303 → 2, 304–479 → 3, 480–543 → 4.
        Dim edges = {({0, 0}), ({175, 0}), ({176, 1}), ({239, 1}), ({240, 2}), ({303, 2}),
                     ({304, 3}), ({479, 3}), ({480, 4}), ({543, 4})}
        For Each edge In edges
            Assert.Equal(CStr(edge(1)), ActionType(edge(0)))
        Next
    End Sub

    <Fact>
    Public Sub SetValue_scales_a_loaded_row_once()
        DisplayData = New Double(0, DataCount - 1) {}
        DisplayData(0, 64) = 5002
        DisplayData(0, 84) = 4998
        DisplayData(0, 95) = 123
        ' Columns 110/109 and 118/117 are read as 32-bit pairs with the higher column as the high
        ' word: &HFFFFFFF6 is -10, giving -1.0, and 1×65536+0 gives 6553.6.
        DisplayData(0, 110) = &HFFFF
        DisplayData(0, 109) = &HFFF6
        DisplayData(0, 118) = 1
        DisplayData(0, 117) = 0
        DisplayData(0, 125) = 25
        DisplayData(0, 130) = 98
        DisplayData(0, 142) = 241
        DisplayData(0, 141) = 1500
        ' Column 141 keeps 1500 unscaled, while 32767 and 32766 in columns 149 and 151 become 0
        ' and 32765 in column 153 is kept.
        DisplayData(0, 149) = 32767
        DisplayData(0, 151) = 32766
        DisplayData(0, 153) = 32765

        SetValue()

        Assert.Equal(50.02, DisplayData(0, 64), 6)
        Assert.Equal(49.98, DisplayData(0, 84), 6)
        Assert.Equal(12.3, DisplayData(0, 95), 6)
        Assert.Equal(-1.0, DisplayData(0, 109), 6)
        Assert.Equal(6553.6, DisplayData(0, 117), 6)
        Assert.Equal(2.5, DisplayData(0, 125), 6)
        Assert.Equal(0.98, DisplayData(0, 130), 6)
        Assert.Equal(24.1, DisplayData(0, 142), 6)
        Assert.Equal(1500, DisplayData(0, 141))
        Assert.Equal(0, DisplayData(0, 149))
        Assert.Equal(0, DisplayData(0, 151))
        Assert.Equal(32765, DisplayData(0, 153))
    End Sub

    <Fact>
    Public Sub BitDataN_reads_one_bit_of_a_word_by_the_low_four_bits_of_its_number()
        BitData = {&H0US, &H8002US}
        Assert.True(BitDataN(1, 1))
        Assert.True(BitDataN(1, 15))
        Assert.False(BitDataN(1, 0))
        ' Bit 17 selects bit 1 because only the low four bits count, since 17 And 15 is 1.
        Assert.True(BitDataN(1, 17))
        Assert.False(BitDataN(0, 1))
    End Sub
End Class
