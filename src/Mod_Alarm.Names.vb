Partial Module Mod_Alarm
#Region "名称"
    ''' <summary>
    ''' Fills GetActionName with one readable name per event bit, in the language set by
    ''' My.Settings.Language. For some slots the name also depends on the controller model string in
    ''' InitValue(0). A slot index is 16 times the block number plus the bit offset within that
    ''' block. All three language branches use the same block starts, so a given index means the
    ''' same event in every language. The table reflects the setting and the model at the moment of
    ''' the call, so this Sub has to run again after either of them changes.
    ''' </summary>
    Public Sub AlarmName()   '告警名称
        ' i holds the first entry of the block being written and grows by 16 per block, so block n
        ' always starts at entry 16 * n. t counts modules or inputs, and m counts the inputs of
        ' one module in the nested loops. All three are shared by every block and every branch, so
        ' each loop sets its own counter before use and nothing carries over between blocks except
        ' i.
        Dim i, t, m As Integer
        ' sName carries the key handed to Enum.Parse. In this branch the key and the stored text
        ' are usually the same string. Some loops store 保留 or other text under the key instead,
        ' and the Traditional and English branches always store their own text while keeping this
        ' Simplified key.
        Dim sName As String
        ' ReDim without Preserve discards any earlier table, so every call starts from 752 empty
        ' entries, 0 to 751. The blocks written below end at 719, so entries 720 to 751 stay
        ' Nothing in every language. A Language value other than 0, 1 or 2 leaves the whole table
        ' Nothing. Code that reads the table has to cope with Nothing.
        ReDim GetActionName(751)
        ' This starting value is never read. Block 0 in every branch is written with literal
        ' indices, and each branch sets i to 16 before its first i-based write. On MainForm,
        ' OpenLog calls this Sub after InitValue is filled, and ApplyLanguage calls it after
        ' storing the new language, which keeps the table in step with both inputs.
        i = 0
        ' The branches test 简体中文, then 繁体中文, then 英文. Any other value runs none of them,
        ' and the table stays empty.
        If My.Settings.Language = Language.简体中文 Then
            ' Block 0, entries 0 to 15, holds the common alarms and the current mode. These use
            ' literal indices and do not depend on the model.
            GetActionName(0) = "公共报警"
            ' FillAlarm on MainForm looks up entry k * 16 + b when BitDataN(k, b) is true. So this
            ' entry belongs to bit 1 of alarm word 0, and block n of this table always describes
            ' word n. For codes up to ActionType's upper bound, the same code also picks the
            ' action class shown next to the name.
            GetActionName(1) = "公共停机报警"
            GetActionName(2) = "公共警告报警"
            GetActionName(3) = "公共跳闸停机报警"
            GetActionName(4) = "公共跳闸不停机"
            GetActionName(5) = "公共跳闸停机报警和公共停机报警"
            ' Reserved slots are given text rather than left Nothing. FillAlarm skips an entry
            ' that is Nothing but lists one that holds text, so a set reserved bit shows up as 保留.
            ' An unwritten entry never shows up.
            GetActionName(6) = "保留"
            GetActionName(7) = "保留"
            ' Entries 8 to 11 give each mode its own bit. FillAlarm lists every named bit that is
            ' set, so a record with more than one of these bits set shows every matching mode
            ' line.
            GetActionName(8) = "系统在手动试机模式"   '8
            GetActionName(9) = "系统在自动模式"        '9
            GetActionName(10) = "系统在手动模式"    '10
            GetActionName(11) = "系统在停机模式"        '11
            GetActionName(12) = "保留"
            GetActionName(13) = "保留"
            GetActionName(14) = "保留"
            GetActionName(15) = "保留"

            ' Block 1, entries 16 to 31, holds the shutdown alarms. From here on each block is
            ' written as i plus 0 to 15. For example, 起动失败报警 lands at 16 + 8 = 24.
            i = 16
            ' i is 16 here, so this write goes to entry 16, which is bit 0 of word 1. The offsets
            ' 0 to 15 written after i + map to entries 16 to 31.
            GetActionName(i + 0) = "紧急停机报警"
            GetActionName(i + 1) = "超速报警停机"
            GetActionName(i + 2) = "欠速停机"
            GetActionName(i + 3) = "速度信号丢失"
            ' HGM9560 and HGM9580 get 母排 wording at offsets 4 to 7, entries 20 to 23. Every other
            ' model string, including one with extra text, takes the Else branch and gets 发电
            ' wording.
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                ' InitValue(0) is filled by OpenLog on MainForm from the first comma-separated
                ' field of the log's first line, trimmed. Any model text that is not exactly one
                ' of the two strings tested here selects the Else wording.
                GetActionName(i + 4) = "母排过频停机"
                GetActionName(i + 5) = "母排欠频停机"
                GetActionName(i + 6) = "母排过压停机"
                GetActionName(i + 7) = "母排欠压停机"
            Else
                GetActionName(i + 4) = "发电过频停机"
                GetActionName(i + 5) = "发电欠频停机"
                GetActionName(i + 6) = "发电过压停机"
                GetActionName(i + 7) = "发电欠压停机"
            End If
            GetActionName(i + 8) = "起动失败报警"

            ' The two-model test is repeated for offset 9 rather than merged with the test above.
            ' Every copy of a model list in this Sub is separate, so a model added to one copy has
            ' to be added to each copy in all three branches, or the wording will differ from slot
            ' to slot.
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 9) = "母排过流停机"
            Else
                GetActionName(i + 9) = "发电过流停机"
            End If
            ' Only the two MPU(CAN) model strings name offset 10, entry 26, as maintenance 1. The
            ' same test decides this slot in all three languages.
            If InitValue(0) = "HGM9310MPU(CAN)" Or InitValue(0) = "HGM9320MPU(CAN)" Then
                ' Entry 26 is bit 10 of word 1. It is the only slot in this block that the
                ' MPU(CAN) test decides.
                GetActionName(i + 10) = "维护1时间到"
            Else
                GetActionName(i + 10) = "维护时间到停机"
            End If

            ' Offsets 11 to 15, entries 27 to 31, are written the same way for every model.
            GetActionName(i + 11) = "ECU报警停机"
            GetActionName(i + 12) = "逆功率报警停机"
            GetActionName(i + 13) = "过功率报警停机"
            GetActionName(i + 14) = "温度高输入报警停机"
            GetActionName(i + 15) = "油压低输入报警停机"
            ' Block 2, entries 32 to 47, holds communication, bus, sensor and excitation
            ' shutdowns.
            i = i + 16

            ' i is now 32, so this is entry 32 (bit 0 of word 2), and offsets 1 to 15 fill entries
            ' 33 to 47.
            GetActionName(i + 0) = "ECU通信失败报警停机"
            GetActionName(i + 1) = "MSC ID错误报警停机"
            GetActionName(i + 2) = "电压总线错误报警停机"
            ' Both offsets 3 and 4, entries 35 and 36, change with the model. For HGM9560 and
            ' HGM9580 the second slot names the mains bus. For other models it names the voltage
            ' bus.
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 3) = "母排相序错误报警停机"
                GetActionName(i + 4) = "市电总线相序错误停机"
            Else
                GetActionName(i + 3) = "发电相序错误报警停机"
                GetActionName(i + 4) = "电压总线相序错误停机"
            End If
            ' Entries 37 and 38 carry the same text for every model. Only entry 39 below has the
            ' HGM9120 swap.
            GetActionName(i + 5) = "电流不平衡报警停机"
            GetActionName(i + 6) = "接地故障报警停机"
            ' For HGM9120, offset 7 (entry 39) is fuel leak instead of loss of excitation. The
            ' same swap comes back in later blocks for this model.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 7) = "燃油泄漏故障"
            Else
                GetActionName(i + 7) = "失磁故障报警停机"
            End If
            ' Entries 40 to 46 hold the temperature and oil-pressure shutdowns for every model,
            ' and entry 47 is reserved.
            GetActionName(i + 8) = "温度开路停机"
            GetActionName(i + 9) = "温度高报警停机"
            GetActionName(i + 10) = "温度低报警停机"
            GetActionName(i + 11) = "MSC优先级错误报警停机"
            GetActionName(i + 12) = "油压开路停机"
            GetActionName(i + 13) = "油压高报警停机"
            GetActionName(i + 14) = "油压低报警停机"
            GetActionName(i + 15) = "保留"

            ' Block 3, entries 48 to 63. For HGM9120, offsets 4 to 15 carry oil temperature,
            ' canopy temperature and programmable sensor 1. For other models the same offsets
            ' carry programmable sensors 1 to 3. The bit positions do not move; only their meaning
            ' depends on the model.
            i = i + 16
            ' i is 48. The level names at entries 48 to 50 and the reserved entry 51 are shared by
            ' all models, so only offsets 4 to 15 below depend on the model.
            GetActionName(i + 0) = "液位开路停机"
            GetActionName(i + 1) = "液位高报警停机"
            GetActionName(i + 2) = "液位低报警停机"
            GetActionName(i + 3) = "保留"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 4) = "油温传感器开路停机"
                GetActionName(i + 5) = "油温高停机"
                GetActionName(i + 6) = "油温低停机"
                GetActionName(i + 7) = "保留"

                GetActionName(i + 8) = "箱温传感器开路停机"
                GetActionName(i + 9) = "箱温高停机"
                GetActionName(i + 10) = "箱温低停机"
                GetActionName(i + 11) = "保留"

                ' For HGM9120, programmable sensor 1 lands at entries 60 to 62, the slots other
                ' models use for sensor 3. Sensor 2 for HGM9120 continues at entries 64 to 66 at
                ' the start of the next block.
                GetActionName(i + 12) = "可编程1开路停机"
                GetActionName(i + 13) = "可编程1高停机"
                GetActionName(i + 14) = "可编程1低停机"
                GetActionName(i + 15) = "保留"
            Else
                ' For models other than HGM9120, programmable sensors 1, 2 and 3 take entries 52
                ' to 54, 56 to 58 and 60 to 62. Each group is followed by a reserved fourth slot.
                GetActionName(i + 4) = "可编程1开路停机"
                GetActionName(i + 5) = "可编程1高停机"
                GetActionName(i + 6) = "可编程1低停机"
                GetActionName(i + 7) = "保留"

                GetActionName(i + 8) = "可编程2开路停机"
                GetActionName(i + 9) = "可编程2高停机"
                GetActionName(i + 10) = "可编程2低停机"
                GetActionName(i + 11) = "保留"

                GetActionName(i + 12) = "可编程3开路停机"
                GetActionName(i + 13) = "可编程3高停机"
                GetActionName(i + 14) = "可编程3低停机"
                GetActionName(i + 15) = "保留"
            End If

            ' Block 4, entries 64 to 79. For HGM9120, offsets 0 to 2 continue with programmable
            ' sensor 2 from the previous block. For other models they start input module 1, sensor
            ' 1.
            i = i + 16
            ' i is 64. Only offsets 0 to 2 depend on the model. Offsets 3 to 15 always name input
            ' module 1 sensors 2 to 4, so for HGM9120 module 1 sensor 1 has no entry in this
            ' block.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 0) = "可编程2开路报警停机"
                GetActionName(i + 1) = "可编程2高报警停机"
                GetActionName(i + 2) = "可编程2低报警停机"
            Else
                ' Here the open entry starts with 输入模块, while the high and low entries of the same
                ' sensor start with 模块. Each text is stored as written.
                GetActionName(i + 0) = "输入模块1传感器1开路"
                GetActionName(i + 1) = "模块1传感器1高报警停机"
                GetActionName(i + 2) = "模块1传感器1低报警停机"
            End If
            ' Each sensor takes four offsets in the order open, high, low, reserved, so sensor s
            ' of a module starts at offset 4 * (s - 1). Sensor 3 therefore starts at offset 8,
            ' entry 72.
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "输入模块1传感器2开路"
            GetActionName(i + 5) = "模块1传感器2高报警停机"
            GetActionName(i + 6) = "模块1传感器2低报警停机"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "输入模块1传感器3开路"
            GetActionName(i + 9) = "模块1传感器3高报警停机"
            GetActionName(i + 10) = "模块1传感器3低报警停机"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "输入模块1传感器4开路"
            GetActionName(i + 13) = "模块1传感器4高报警停机"
            GetActionName(i + 14) = "模块1传感器4低报警停机"
            GetActionName(i + 15) = "保留"

            ' Block 5, entries 80 to 95, covers input module 2. It has four sensors with four
            ' slots each, and the fourth slot of each sensor is 保留.
            i = i + 16
            ' i is 80, so input module 2 fills entries 80 to 95. With four offsets per sensor,
            ' module 2 sensor 4 low sits at 80 + 12 + 2 = 94.
            GetActionName(i + 0) = "输入模块2传感器1开路"
            GetActionName(i + 1) = "模块2传感器1高报警停机"
            GetActionName(i + 2) = "模块2传感器1低报警停机"
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "输入模块2传感器2开路"
            GetActionName(i + 5) = "模块2传感器2高报警停机"
            GetActionName(i + 6) = "模块2传感器2低报警停机"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "输入模块2传感器3开路"
            GetActionName(i + 9) = "模块2传感器3高报警停机"
            GetActionName(i + 10) = "模块2传感器3低报警停机"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "输入模块2传感器4开路"
            GetActionName(i + 13) = "模块2传感器4高报警停机"
            GetActionName(i + 14) = "模块2传感器4低报警停机"
            GetActionName(i + 15) = "保留"

            ' Block 6, entries 96 to 111, covers input module 3 in the same layout.
            i = i + 16
            ' i is 96, so input module 3 fills entries 96 to 111. For example, sensor 2 high is at
            ' 96 + 4 + 1 = 101.
            GetActionName(i + 0) = "输入模块3传感器1开路"
            GetActionName(i + 1) = "模块3传感器1高报警停机"
            GetActionName(i + 2) = "模块3传感器1低报警停机"
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "输入模块3传感器2开路"
            GetActionName(i + 5) = "模块3传感器2高报警停机"
            GetActionName(i + 6) = "模块3传感器2低报警停机"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "输入模块3传感器3开路"
            GetActionName(i + 9) = "模块3传感器3高报警停机"
            GetActionName(i + 10) = "模块3传感器3低报警停机"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "输入模块3传感器4开路"
            GetActionName(i + 13) = "模块3传感器4高报警停机"
            GetActionName(i + 14) = "模块3传感器4低报警停机"
            GetActionName(i + 15) = "保留"

            ' Block 7, entries 112 to 127, covers input module 4 in the same layout.
            i = i + 16
            ' i is 112, so input module 4 fills entries 112 to 127. This is the last block of
            ' literal sensor offsets before the enum-placed input names start at 128.
            GetActionName(i + 0) = "输入模块4传感器1开路"
            GetActionName(i + 1) = "模块4传感器1高报警停机"
            GetActionName(i + 2) = "模块4传感器1低报警停机"
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "输入模块4传感器2开路"
            GetActionName(i + 5) = "模块4传感器2高报警停机"
            GetActionName(i + 6) = "模块4传感器2低报警停机"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "输入模块4传感器3开路"
            GetActionName(i + 9) = "模块4传感器3高报警停机"
            GetActionName(i + 10) = "模块4传感器3低报警停机"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "输入模块4传感器4开路"
            GetActionName(i + 13) = "模块4传感器4高报警停机"
            GetActionName(i + 14) = "模块4传感器4低报警停机"
            GetActionName(i + 15) = "保留"

            ' Block 8, entries 128 to 143, holds the 12 input shutdowns. Their offsets come from
            ' the JianKong9 members instead of literal numbers.
            i = i + 16
            ' i is 128, word 8. The offset of each input here comes from its JianKong9 member
            ' value, not from t. A member value above 623 would push i plus that value past index
            ' 751 and throw IndexOutOfRangeException.
            For t = 1 To 12
                ' The & operator turns t into its decimal text, so t = 12 gives "输入口12停机".
                sName = "输入口" & t & "停机"
                ' Enum.Parse looks up the built name among the member names of JianKong9, and CInt
                ' turns that member into its integer value, which is used as the offset within
                ' this block. A name that is not a member throws ArgumentException here and stops
                ' the rest of the table from being filled. For t = 5 the key is "输入口5停机".
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong9), sName))) = sName
            Next
            ' This has to come after the loop. It replaces the loop's names at offsets 3 to 5,
            ' which are entries 131 to 133, and only for HGM9120. If it were placed above the
            ' loop, the loop would write over it again.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 3) = "温度高停机(IN)"
                GetActionName(i + 4) = "油压低停机(IN)"
                GetActionName(i + 5) = "液位低停机(IN)"
            End If

            ' Offsets 12 to 15 are written after the loop. If the enum gave any input one of these
            ' offsets, that slot would still end up as 保留.
            GetActionName(i + 12) = "保留"
            GetActionName(i + 13) = "保留"
            GetActionName(i + 14) = "保留"
            GetActionName(i + 15) = "保留"

            ' The increment comes after the reserved writes of block 8, so those writes still used
            ' i = 128. Moving this line above them would shift them into block 9.
            i = i + 16
            ' Block 9, entries 144 to 159. Four modules by four inputs gives 16 names, one for
            ' each offset in the block. For t = 2 and m = 3 the key is "扩展输入模块2输入口3报警停机".
            For t = 1 To 4
                ' The keys are built as module 1 inputs 1 to 4, then module 2, and so on. The slot
                ' each key reaches is decided by JianKong10 alone, so changing the loop order
                ' changes nothing in the table unless two keys share an offset.
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "报警停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong10), sName))) = sName
                Next m
            Next t

            ' Block 10, entries 160 to 175. Offsets 0, 1 and 15 are written directly. Input
            ' modules 2 to 4 and output modules 1 to 10 go through Jiankong11, making 2 + 3 + 10 +
            ' 1 = 16 slots.
            i = i + 16
            ' i is 160. Maintenance 2 and 3 are written before the loops. If a Jiankong11 member
            ' had offset 0 or 1, the loop would overwrite these names, because the last write to a
            ' slot wins.
            GetActionName(i + 0) = "维护2时间到"
            GetActionName(i + 1) = "维护3时间到"
            ' t starts at 2, so input module 1 has no communication-failure entry in this shutdown
            ' block.
            For t = 2 To 4
                sName = "扩展输入模块" & t & "通信失败报警停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong11), sName))) = sName
            Next
            ' Jiankong11 has to hold members for both the input and the output name patterns.
            ' Thirteen keys from the two loops plus the three literal offsets give the 16 slots of
            ' the block.
            For t = 1 To 10
                sName = "扩展输出模块" & t & "通信失败报警停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong11), sName))) = sName
            Next
            ' Entry 175 is written after both loops, so it takes offset 15 even if a loop also
            ' reached it.
            GetActionName(i + 15) = "扩展显示模块1通信失败报警停机"

            ' Block 11, entries 176 to 191. It holds display modules 2 to 4 plus the members 保留1
            ' to 保留13 of Jiankong12, so 3 + 13 = 16 offsets.
            i = i + 16
            ' i is 176. Display modules start at 2 here because display module 1 sits at entry
            ' 175, the end of the previous block.
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败报警停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong12), sName))) = sName
            Next
            For t = 1 To 13
                sName = "保留" & t
                ' The numbered key only locates the slot. Every one of these slots shows plain 保留.
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong12), sName))) = "保留"
            Next

            ' Block 12, entries 192 to 207, holds the trip-and-stop events.
            i = i + 16
            ' i is 192, word 12. Offsets 0 to 3 are literal, and the 12 input trip keys that
            ' follow are placed by Jiankong13.
            GetActionName(i + 0) = "过流跳闸停机"
            GetActionName(i + 1) = "维护时间到"
            GetActionName(i + 2) = "逆功率跳闸停机"
            GetActionName(i + 3) = "过功率跳闸停机"

            ' The key and the stored text are the same string in this loop. Where Jiankong13
            ' places an input at offset 7, 8 or 9, the unconditional writes after the loop replace
            ' its text.
            For t = 1 To 12
                sName = "输入口" & t & "跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong13), sName))) = sName
            Next
            ' This runs after the loop and is not limited to one model. So offsets 7 to 9, entries
            ' 199 to 201, carry these (IN) names for every controller, whatever the loop wrote
            ' there first.
            GetActionName(i + 7) = "温度高跳闸停机(IN)"
            GetActionName(i + 8) = "油压低跳闸停机(IN)"
            GetActionName(i + 9) = "液位低跳闸停机(IN)"

            ' Block 13, entries 208 to 223, holds the 16 expansion-input trip-and-stop names,
            ' looked up in JianKong14.
            i = i + 16
            ' i is 208, word 13. All 16 slots are placed by JianKong14 keys, with the key stored
            ' as the text.
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "跳闸停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong14), sName))) = sName
                Next m
            Next t

            ' Block 14, entries 224 to 239, holds 1 + 3 + 2 + 9 + 1 = 16 slots. In this block the
            ' input module communication failures run from 1 to 3 and the output modules from 2 to
            ' 10.
            i = i + 16
            ' i is 224. GSM failure takes offset 0 here, and again in the trip-without-stop block
            ' at entry 288.
            GetActionName(i + 0) = "GSM通信失败"
            ' Only modules 1 to 3 get a key, so input module 4 has no trip-and-stop communication
            ' entry.
            For t = 1 To 3
                sName = "扩展输入模块" & t & "通信失败跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong15), sName))) = sName
            Next
            ' A leading zero is plain decimal in Visual Basic, not octal. With i at 224, i + 04 is
            ' entry 228 and i + 05 is entry 229.
            GetActionName(i + 04) = "维护2时间到"
            GetActionName(i + 05) = "维护3时间到"

            ' Output modules run from 2 to 10 here, so output module 1 has no trip-and-stop
            ' communication entry. Nine outputs, three inputs, GSM, two maintenance slots and
            ' display 1 make the 16 slots.
            For t = 2 To 10
                sName = "扩展输出模块" & t & "通信失败跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong15), sName))) = sName
            Next
            ' Display module 1 sits at entry 239. Display modules 2 to 4 continue at the start of
            ' the next block.
            GetActionName(i + 15) = "扩展显示模块1通信失败跳闸停机"

            ' Block 15, entries 240 to 255. It holds display modules 2 to 4, then mains,
            ' synchronising and fault trips at offsets 3 to 15.
            i = i + 16
            ' i is 240. Jiankong16 places display modules 2 to 4, and offsets 3 to 15 are written
            ' with literal numbers.
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong16), sName))) = sName
            Next
            ' Entries 243 to 254 carry the same text for every model. Only entry 255 below depends
            ' on the model.
            GetActionName(i + 03) = "市电输入功率限制"
            GetActionName(i + 04) = "母排容量不足"
            GetActionName(i + 05) = "最少开机数没达到"
            GetActionName(i + 06) = "市电过频跳闸停机"
            GetActionName(i + 07) = "市电欠频跳闸停机"
            GetActionName(i + 08) = "市电过压跳闸停机"
            GetActionName(i + 09) = "市电欠压跳闸停机"
            GetActionName(i + 10) = "市电频率变化跳闸停机"
            GetActionName(i + 11) = "市电矢量漂移跳闸停机"
            GetActionName(i + 12) = "同步失败跳闸停机"
            GetActionName(i + 13) = "失磁故障跳闸停机"
            GetActionName(i + 14) = "接地故障跳闸停机"
            ' For HGM9120, offset 15 (entry 255) is again fuel leak instead of current unbalance.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 15) = "燃油泄漏跳闸停机"
            Else
                GetActionName(i + 15) = "电流不平衡跳闸停机"
            End If

            ' Block 16, entries 256 to 271, holds trip-without-stop events. Offsets 1 to 3 are the
            ' same for all models. Offset 0 and the 12 input names depend on the model.
            i = i + 16
            ' i is 256. Offset 0 is written inside the model test below, after offsets 1 to 3.
            GetActionName(i + 1) = "维护时间到"
            GetActionName(i + 2) = "逆功率"
            GetActionName(i + 3) = "过功率"
            ' HGM9580 shows the text without 不停机. It still finds the slot with the full 跳闸不停机 key,
            ' so for this model alone the key and the stored text differ.
            If InitValue(0) = "HGM9580" Then
                GetActionName(i + 0) = "过流跳闸"
                For t = 1 To 12
                    sName = "输入口" & t & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong17), sName))) = "输入口" & t & "跳闸"
                Next
            Else
                ' For every model except HGM9580, offset 0 and the 12 input names keep the full
                ' 不停机 wording, and the key is stored as the text.
                GetActionName(i + 0) = "过流跳闸不停机"
                For t = 1 To 12
                    sName = "输入口" & t & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong17), sName))) = sName
                Next
            End If

            ' This runs after the input loop, so for HGM9120 offsets 7 to 9, entries 263 to 265,
            ' keep the (IN) names.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 7) = "温度高跳闸不停机(IN)"
                GetActionName(i + 8) = "油压低跳闸不停机(IN)"
                GetActionName(i + 9) = "液位低跳闸不停机(IN)"
            End If

            ' Block 17, entries 272 to 287, holds 16 expansion-input trip names, looked up in
            ' JianKong18.
            i = i + 16
            ' i is 272. The 16 keys fill the block, and each key is stored as its own text.
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong18), sName))) = sName
                Next
            Next

            ' Block 18, entries 288 to 303. It has the same 1 + 3 + 2 + 9 + 1 layout as block 14,
            ' but for trip without stop.
            i = i + 16
            ' i is 288, word 18. GSM failure and maintenance 2 and 3 are the only slots in this
            ' block with specific text.
            GetActionName(i + 0) = "GSM通信失败"
            For t = 1 To 3
                sName = "扩展输入模块" & t & "通信失败跳闸不停机"
                ' The key finds the slot, but the slot always shows 保留. So the module
                ' communication bits in this block have no specific text in any language.
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong19), sName))) = "保留"
            Next
            ' Maintenance 2 and 3 at entries 292 and 293 keep their names, while the module
            ' communication slots around them show 保留.
            GetActionName(i + 04) = "维护2时间到"
            GetActionName(i + 05) = "维护3时间到"

            For t = 2 To 10
                sName = "扩展输出模块" & t & "通信失败跳闸不停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong19), sName))) = "保留"
            Next
            ' Entry 303 is written as 保留 directly. The matching slot of block 14 names display
            ' module 1 instead.
            GetActionName(i + 15) = "保留"

            ' Block 19, entries 304 to 319. Offsets 0 to 2 are reserved display-module slots, and
            ' offsets 3 to 15 are named directly.
            i = i + 16
            ' i is 304. The display-module keys only locate offsets that get 保留, and offsets 3 to
            ' 15 are literal.
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败跳闸不停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong20), sName))) = "保留"
            Next
            ' Entries 307 to 313 carry the same text for every model.
            GetActionName(i + 3) = "MSC ID错误"
            GetActionName(i + 4) = "电压总线错误"
            GetActionName(i + 5) = "母排1相序错误"
            GetActionName(i + 6) = "母排2相序错误"
            GetActionName(i + 7) = "市电输出功率限制"
            GetActionName(i + 8) = "母排容量不足"
            GetActionName(i + 9) = "市电开关失败"
            ' Entry 314 uses the same two-model bus test as the shutdown blocks.
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 10) = "母排开关失败"
            Else
                GetActionName(i + 10) = "发电开关失败"
            End If

            ' There are three cases here. HGM9580 gets names without 不停机. HGM9120 gets fuel leak
            ' at offset 14. All other models get current unbalance at offset 14.
            If InitValue(0) = "HGM9580" Then
                GetActionName(i + 11) = "MSC模块少跳闸"
                GetActionName(i + 12) = "失磁故障跳闸"
                GetActionName(i + 13) = "接地故障跳闸"
                GetActionName(i + 14) = "电流不平衡跳闸"
                GetActionName(i + 15) = "同步失败跳闸"
            ElseIf InitValue(0) = "HGM9120" Then
                GetActionName(i + 11) = "MSC模块少跳闸不停机"
                GetActionName(i + 12) = "失磁故障跳闸不停机"
                GetActionName(i + 13) = "接地故障跳闸不停机"
                GetActionName(i + 14) = "燃油泄漏跳闸不停机"
                GetActionName(i + 15) = "同步失败跳闸不停机"
            Else
                GetActionName(i + 11) = "MSC模块少跳闸不停机"
                GetActionName(i + 12) = "失磁故障跳闸不停机"
                GetActionName(i + 13) = "接地故障跳闸不停机"
                GetActionName(i + 14) = "电流不平衡跳闸不停机"
                GetActionName(i + 15) = "同步失败跳闸不停机"
            End If

            ' Block 20, entries 320 to 335, holds the warnings. The offsets written 00 to 09 are
            ' decimal, so 08 and 09 are entries 328 and 329.
            i = i + 16
            ' i is 320, word 20, the first warning block. Offsets 0 to 2 are shared by all models.
            GetActionName(i + 00) = "超速警告"
            GetActionName(i + 01) = "欠速警告"
            GetActionName(i + 02) = "速度信号丢失"
            ' In the Chinese branches the model test covers offsets 3 to 7, entries 323 to 327, so
            ' the overcurrent warning also switches between 母排 and 发电.
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 03) = "母排过频警告"
                GetActionName(i + 04) = "母排欠频警告"
                GetActionName(i + 05) = "母排过压警告"
                GetActionName(i + 06) = "母排欠压警告"
                GetActionName(i + 07) = "母排过流警告"
            Else
                GetActionName(i + 03) = "发电过频警告"
                GetActionName(i + 04) = "发电欠频警告"
                GetActionName(i + 05) = "发电过压警告"
                GetActionName(i + 06) = "发电欠压警告"
                GetActionName(i + 07) = "发电过流警告"
            End If
            ' Entries 328 to 335 carry the same text for every model.
            GetActionName(i + 08) = "停机失败警告"
            GetActionName(i + 09) = "充电失败警告"   'Charge Alt Fail
            GetActionName(i + 10) = "电池过压警告"   'Batt Over Volt
            GetActionName(i + 11) = "电池欠压警告"   'Batt Under Volt
            GetActionName(i + 12) = "维护时间到警告"
            GetActionName(i + 13) = "逆功率警告"
            GetActionName(i + 14) = "过功率警告"
            GetActionName(i + 15) = "ECU警告"

            ' Block 21, entries 336 to 351. The 母排/发电 choice at offsets 0, 1 and 7 uses the same
            ' model test as the shutdown blocks.
            i = i + 16
            ' i is 336. Offsets 0 and 1, entries 336 and 337, switch wording with the bus model
            ' test.
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 00) = "母排缺相警告"
                GetActionName(i + 01) = "母排逆相序警告"
            Else
                GetActionName(i + 00) = "发电缺相警告"
                GetActionName(i + 01) = "发电逆相序警告"
            End If
            GetActionName(i + 02) = "同步失败警告"
            GetActionName(i + 03) = "电流不平衡警告"
            GetActionName(i + 04) = "接地故障警告"
            ' Entry 341 uses the HGM9120 fuel-leak swap, as in blocks 2 and 15.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 05) = "燃油泄漏警告"
            Else
                GetActionName(i + 05) = "失磁故障警告"
            End If
            GetActionName(i + 06) = "市电开关失败警告"
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 07) = "母排开关失败警告"
            Else
                GetActionName(i + 07) = "发电开关失败警告"
            End If

            ' Entries 344 to 351 are shared by every model. Besides the sensor warnings, they
            ' include the minimum-sets and mains output power slots.
            GetActionName(i + 08) = "温度传感器开路"
            GetActionName(i + 09) = "温度高警告"
            GetActionName(i + 10) = "温度低警告"
            GetActionName(i + 11) = "最少开机数未到达"
            GetActionName(i + 12) = "油压传感器开路"
            GetActionName(i + 13) = "油压高警告"
            GetActionName(i + 14) = "油压低警告"
            GetActionName(i + 15) = "市电输出功率限制"

            ' Block 22, entries 352 to 367. It uses the same HGM9120 split as block 3, with
            ' warning wording.
            i = i + 16
            ' i is 352. Offsets 0 to 3 are shared by every model, and the HGM9120 split starts at
            ' offset 4.
            GetActionName(i + 00) = "液位传感器开路"
            GetActionName(i + 01) = "液位高警告"
            GetActionName(i + 02) = "液位低警告"
            GetActionName(i + 03) = "母排容量不足"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 04) = "油温传感器开路"
                GetActionName(i + 05) = "油温高警告"
                GetActionName(i + 06) = "油温低警告"
                GetActionName(i + 07) = "保留"

                GetActionName(i + 08) = "箱温传感器开路"
                GetActionName(i + 09) = "箱温高警告"
                GetActionName(i + 10) = "箱温低警告"
                GetActionName(i + 11) = "保留"

                GetActionName(i + 12) = "可编程1开路"
                GetActionName(i + 13) = "可编程1高"
                GetActionName(i + 14) = "可编程1低"
                GetActionName(i + 15) = "保留"
            Else
                GetActionName(i + 04) = "可编程1开路"
                GetActionName(i + 05) = "可编程1高警告"
                GetActionName(i + 06) = "可编程1低警告"
                GetActionName(i + 07) = "保留"

                GetActionName(i + 08) = "可编程2开路"
                GetActionName(i + 09) = "可编程2高警告"
                GetActionName(i + 10) = "可编程2低警告"
                GetActionName(i + 11) = "保留"

                GetActionName(i + 12) = "可编程3开路"
                GetActionName(i + 13) = "可编程3高"
                GetActionName(i + 14) = "可编程3低"
                GetActionName(i + 15) = "保留"
            End If

            ' Block 23, entries 368 to 383. It uses the same split as block 4.
            i = i + 16
            ' i is 368. Only offsets 0 to 2 change with the model. Offsets 3 to 15 always name
            ' input module 1 sensors 2 to 4.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 0) = "可编程2开路"
                GetActionName(i + 1) = "可编程2高警告"
                GetActionName(i + 2) = "可编程2低警告"
            Else
                GetActionName(i + 0) = "输入模块1传感器1开路"
                GetActionName(i + 1) = "输入模块1传感器1高警告"
                GetActionName(i + 2) = "输入模块1传感器1低警告"
            End If

            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "输入模块1传感器2开路"
            GetActionName(i + 5) = "输入模块1传感器2高警告"
            GetActionName(i + 6) = "输入模块1传感器2低警告"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "输入模块1传感器3开路"
            GetActionName(i + 9) = "输入模块1传感器3高警告"
            GetActionName(i + 10) = "输入模块1传感器3低警告"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "输入模块1传感器4开路"
            GetActionName(i + 13) = "输入模块1传感器4高警告"
            GetActionName(i + 14) = "输入模块1传感器4低警告"
            GetActionName(i + 15) = "保留"

            ' Block 24, entries 384 to 399, covers input module 2 warnings.
            i = i + 16
            ' i is 384, so input module 2 warnings fill entries 384 to 399. Sensor 3 low is at 384
            ' + 8 + 2 = 394.
            GetActionName(i + 0) = "输入模块2传感器1开路"
            GetActionName(i + 1) = "输入模块2传感器1高警告"
            GetActionName(i + 2) = "输入模块2传感器1低警告"
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "输入模块2传感器2开路"
            GetActionName(i + 5) = "输入模块2传感器2高警告"
            GetActionName(i + 6) = "输入模块2传感器2低警告"
            GetActionName(i + 7) = "保留"

            GetActionName(i + 8) = "输入模块2传感器3开路"
            GetActionName(i + 9) = "输入模块2传感器3高警告"
            GetActionName(i + 10) = "输入模块2传感器3低警告"
            GetActionName(i + 11) = "保留"

            GetActionName(i + 12) = "输入模块2传感器4开路"
            GetActionName(i + 13) = "输入模块2传感器4高警告"
            GetActionName(i + 14) = "输入模块2传感器4低警告"
            GetActionName(i + 15) = "保留"

            ' Block 25, entries 400 to 415, covers input module 3 warnings.
            i = i + 16
            ' i is 400, so input module 3 warnings fill entries 400 to 415.
            GetActionName(i + 0) = "输入模块3传感器1开路"
            GetActionName(i + 1) = "输入模块3传感器1高警告"
            GetActionName(i + 2) = "输入模块3传感器1低警告"
            GetActionName(i + 3) = "保留"

            GetActionName(i + 4) = "输入模块3传感器2开路"
            GetActionName(i + 5) = "输入模块3传感器2高警告"
            GetActionName(i + 6) = "输入模块3传感器2低警告"
            GetActionName(i + 7) = "保留"

            GetActionName(i + 8) = "输入模块3传感器3开路"
            GetActionName(i + 9) = "输入模块3传感器3高警告"
            GetActionName(i + 10) = "输入模块3传感器3低警告"
            GetActionName(i + 11) = "保留"

            GetActionName(i + 12) = "输入模块3传感器4开路"
            GetActionName(i + 13) = "输入模块3传感器4高警告"
            GetActionName(i + 14) = "输入模块3传感器4低警告"
            GetActionName(i + 15) = "保留"

            ' Block 26, entries 416 to 431, covers input module 4 warnings.
            i = i + 16
            ' i is 416, so input module 4 warnings fill entries 416 to 431.
            GetActionName(i + 0) = "输入模块4传感器1开路"
            GetActionName(i + 1) = "输入模块4传感器1高警告"
            GetActionName(i + 2) = "输入模块4传感器1低警告"
            GetActionName(i + 3) = "保留"

            GetActionName(i + 4) = "输入模块4传感器2开路"
            GetActionName(i + 5) = "输入模块4传感器2高警告"
            GetActionName(i + 6) = "输入模块4传感器2低警告"
            GetActionName(i + 7) = "保留"

            GetActionName(i + 8) = "输入模块4传感器3开路"
            GetActionName(i + 9) = "输入模块4传感器3高警告"
            GetActionName(i + 10) = "输入模块4传感器3低警告"
            GetActionName(i + 11) = "保留"

            GetActionName(i + 12) = "输入模块4传感器4开路"
            GetActionName(i + 13) = "输入模块4传感器4高警告"
            GetActionName(i + 14) = "输入模块4传感器4低警告"
            GetActionName(i + 15) = "保留"

            ' Block 27, entries 432 to 447, holds 1 + 4 + 10 + 1 = 16 slots. Unlike the shutdown
            ' block, the input module communication warnings start at module 1.
            i = i + 16

            ' i is 432. Offset 0 is literal, JianKong28 places input modules 1 to 4 and output
            ' modules 1 to 10, and offset 15 is literal again.
            GetActionName(i + 00) = "GSM通信失败警告"
            For t = 1 To 4
                sName = "扩展输入模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong28), sName))) = sName
            Next
            For t = 1 To 10
                sName = "扩展输出模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong28), sName))) = sName
            Next
            ' Entry 447 is written after both loops, so it takes offset 15 whatever a loop wrote
            ' there.
            GetActionName(i + 15) = "扩展显示模块1通信失败警告"

            ' Block 28, entries 448 to 463. It holds display modules 2 to 4, then mains and
            ' maintenance warnings.
            i = i + 16
            ' i is 448. JianKong29 places display modules 2 to 4, and offsets 3 to 15 are literal.
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong29), sName))) = sName
            Next
            GetActionName(i + 3) = "市电过频警告"
            GetActionName(i + 4) = "市电欠频警告"
            GetActionName(i + 5) = "市电过压警告"
            GetActionName(i + 6) = "市电欠压警告"
            GetActionName(i + 7) = "市电频率变化警告"
            GetActionName(i + 8) = "市电矢量漂移警告"
            GetActionName(i + 9) = "频率误差大警告"
            GetActionName(i + 10) = "MSC模块少警告"
            ' Entries 459 and 463 carry the numbered texts 保留1 and 保留2 rather than plain 保留, so
            ' FillAlarm shows the number when either bit is set.
            GetActionName(i + 11) = "保留1"

            ' Maintenance 1 to 3 appear here as warnings at entries 460 to 462. They appear again
            ' as indications at entries 496 to 498.
            GetActionName(i + 12) = "维护1时间到"
            GetActionName(i + 13) = "维护2时间到"
            GetActionName(i + 14) = "维护3时间到"
            GetActionName(i + 15) = "保留2"

            ' Block 29, entries 464 to 479. It holds 12 input warnings plus 保留1 to 保留4, all placed
            ' through JianKong30.
            i = i + 16
            ' i is 464, word 29. The keys are stored as text. Only HGM9120 changes offsets 7 to 9
            ' below.
            For t = 1 To 12
                sName = "输入口" & t & "警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong30), sName))) = sName
            Next
            ' This comes after the loop, so for HGM9120 entries 471 to 473 keep the (IN) names.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 7) = "温度高警告(IN)"
                GetActionName(i + 8) = "油压低警告(IN)"
                GetActionName(i + 9) = "液位低警告(IN)"
            End If

            ' The reserved keys are written after the HGM9120 override. If a JianKong30 reserved
            ' member shared offset 7, 8 or 9, its 保留 would replace the (IN) name, because the last
            ' write wins.
            For t = 1 To 4
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong30), sName))) = "保留"
            Next
            ' Block 30, entries 480 to 495, holds 16 expansion-input warnings, looked up in
            ' JianKong31.
            i = i + 16
            ' i is 480. Module t input m is keyed, for example, "扩展输入模块3输入口2警告" for t = 3 and m =
            ' 2.
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "警告"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong31), sName))) = sName
                Next
            Next

            ' Block 31, entries 496 to 511, holds 4 + 4 + 8 slots. Output modules 9 and 10 do not
            ' fit here and continue at the start of the next block.
            i = i + 16
            ' i is 496, word 31. Offsets 0 to 3 are literal, and the twelve JianKong32 keys fill
            ' the rest.
            GetActionName(i + 0) = "维护1时间到"
            GetActionName(i + 1) = "维护2时间到"
            GetActionName(i + 2) = "维护3时间到"
            GetActionName(i + 3) = "GSM通信失败"

            For t = 1 To 4
                sName = "扩展输入模块" & t & "通信失败指示"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong32), sName))) = sName
            Next
            ' Output modules stop at 8 in this block. Modules 9 and 10 are written literally at
            ' entries 512 and 513.
            For t = 1 To 8
                sName = "扩展输出模块" & t & "通信失败指示"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong32), sName))) = sName
            Next

            ' Block 32, entries 512 to 527, holds indications and modes written with literal
            ' offsets.
            i = i + 16
            ' i is 512. The whole block is literal, so every position here is fixed by these lines
            ' alone.
            GetActionName(i + 0) = "扩展输出模块9通信失败指示"
            GetActionName(i + 1) = "扩展输出模块10通信失败指示"
            GetActionName(i + 2) = "显示模块1通信失败指示"
            GetActionName(i + 3) = "显示模块2通信失败指示"
            GetActionName(i + 4) = "显示模块3通信失败指示"
            GetActionName(i + 5) = "显示模块4通信失败指示"
            GetActionName(i + 6) = "自动模式输入"
            GetActionName(i + 7) = "自动模式失效"
            GetActionName(i + 8) = "GSM禁止开机"
            GetActionName(i + 9) = "功率管理模式"
            GetActionName(i + 10) = "选择性配置1"
            GetActionName(i + 11) = "选择性配置2"
            GetActionName(i + 12) = "选择性配置3"
            GetActionName(i + 13) = "过流指示"
            GetActionName(i + 14) = "逆功率指示"
            GetActionName(i + 15) = "过功率指示"
            ' Block 33, entries 528 to 543. It holds 12 input indications through JianKong34, then
            ' four literal slots.
            i = i + 16
            ' i is 528. Offsets 12 to 15 are written after the loop, so those four literals win
            ' over any input the enum places there.
            For t = 1 To 12
                sName = "输入口" & t & "指示"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong34), sName))) = sName
            Next
            GetActionName(i + 12) = "保留"
            GetActionName(i + 13) = "失磁故障"
            GetActionName(i + 14) = "接地故障"
            GetActionName(i + 15) = "电流不平衡"

            ' Block 34, entries 544 to 559. Offsets 0 to 7 are status texts. The eight JianKong35
            ' members for modules 3 and 4 fill the remaining slots and show 保留.
            i = i + 16
            ' i is 544, word 34. Offsets 0 to 7 are literal status texts.
            GetActionName(i + 0) = "市电正常"
            GetActionName(i + 1) = "市电异常"
            GetActionName(i + 2) = "发电机开机"
            GetActionName(i + 3) = "发电机停机"
            GetActionName(i + 4) = "市电带载"
            GetActionName(i + 5) = "发电带载"
            GetActionName(i + 6) = "系统在自动模式"
            GetActionName(i + 7) = "系统不在自动模式"
            For t = 3 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "指示"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong35), sName))) = "保留"
                Next
            Next
            ' Block 35, entries 560 to 575. It holds the emergency input and inputs 1 to 7, then
            ' reserved offsets 8 to 15.
            i = i + 16

            ' i is 560. The emergency input is literal at offset 0, and inputs 1 to 7 are placed
            ' by JianKong36.
            GetActionName(i + 0) = "紧急输入口状态"
            For t = 1 To 7
                sName = "输入口" & t & "状态"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong36), sName))) = sName
            Next
            GetActionName(i + 8) = "保留"
            GetActionName(i + 9) = "保留"
            GetActionName(i + 10) = "保留"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "保留"
            GetActionName(i + 13) = "保留"
            GetActionName(i + 14) = "保留"
            GetActionName(i + 15) = "保留"

            ' Block 36, entries 576 to 591. All 16 expansion-input state bits are shown only as
            ' 保留.
            i = i + 16
            ' i is 576. All 16 keys of JianKong37 only locate slots, and each slot shows 保留.
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong37), sName))) = "保留"
                Next
            Next
            ' Block 37, entries 592 to 607. The relays are at offsets 0 and 1, programmable
            ' outputs 1 to 6 come through JianKong38, and offsets 8 to 15 are reserved.
            i = i + 16
            ' i is 592. The relays are literal at offsets 0 and 1, and offsets 8 to 15 are literal
            ' reserved slots.
            GetActionName(i + 0) = "燃油继电器输出状态"
            GetActionName(i + 1) = "起动继电器输出状态"
            ' The six programmable outputs are placed by JianKong38, and the stored text equals
            ' the key.
            For t = 1 To 6
                sName = "可编程输出口" & t & "状态"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong38), sName))) = sName
            Next
            GetActionName(i + 8) = "保留"
            GetActionName(i + 9) = "保留"
            GetActionName(i + 10) = "保留"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "保留"
            GetActionName(i + 13) = "保留"
            GetActionName(i + 14) = "保留"
            GetActionName(i + 15) = "保留"

            ' Blocks 38 to 42, entries 608 to 687, each hold two output modules of eight outputs.
            ' Modules 1 to 10 therefore take five blocks, and every one of these slots shows 保留.
            i = i + 16
            ' i is 608 for output modules 1 and 2. Each pair of modules fills 2 * 8 = 16 offsets.
            For t = 1 To 2
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong39), sName))) = "保留"
                Next
            Next
            ' i is 624 for output modules 3 and 4, placed through JianKong40.
            i = i + 16
            For t = 3 To 4
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong40), sName))) = "保留"
                Next
            Next
            ' i is 640 for output modules 5 and 6, placed through JianKong41.
            i = i + 16
            For t = 5 To 6
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong41), sName))) = "保留"
                Next
            Next
            ' i is 656 for output modules 7 and 8, placed through JianKong42.
            i = i + 16
            For t = 7 To 8
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong42), sName))) = "保留"
                Next
            Next
            ' i is 672 for output modules 9 and 10, placed through JianKong43, which ends at entry
            ' 687.
            i = i + 16
            For t = 9 To 10
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong43), sName))) = "保留"
                Next
            Next
            ' Block 43, entries 688 to 703. It holds mains and generator state and LEDs 1 to 4,
            ' followed by eight reserved slots.
            i = i + 16
            ' i is 688, word 43. Offsets 0 to 7 are literal state and LED texts.
            GetActionName(i + 0) = "市电正常"
            GetActionName(i + 1) = "市电合闸"
            GetActionName(i + 2) = "发电正常"
            GetActionName(i + 3) = "发电合闸"
            GetActionName(i + 4) = "可编程LED1状态"
            GetActionName(i + 5) = "可编程LED2状态"
            GetActionName(i + 6) = "可编程LED3状态"
            GetActionName(i + 7) = "可编程LED4状态"
            ' Eight reserved keys, 保留1 to 保留8, complete the block. The number in each key only
            ' chooses the slot, and the stored text is plain 保留.
            For t = 1 To 8
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong44), sName))) = "保留"
            Next

            ' Block 44, entries 704 to 719, is the last block written. Entries after 719 stay
            ' Nothing.
            i = i + 16
            ' i is 704. Seven mains texts and nine JianKong45 reserved keys make 7 + 9 = 16
            ' offsets, ending at entry 719.
            GetActionName(i + 0) = "市电异常"
            GetActionName(i + 1) = "市电过压"
            GetActionName(i + 2) = "市电欠压"
            GetActionName(i + 3) = "市电过频"
            GetActionName(i + 4) = "市电欠频"
            GetActionName(i + 5) = "市电缺相"
            GetActionName(i + 6) = "市电逆相序"
            For t = 1 To 9
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong45), sName))) = "保留"
            Next

        ElseIf My.Settings.Language = Language.繁体中文 Then '如果是亚洲繁体中文
            ' Language 2 branch, Traditional Chinese. The block starts match the Simplified
            ' branch, so a slot moved in one branch has to be moved in the other two as well.
            GetActionName(0) = "公共報警"
            ' Entries 0 to 15 mirror the Simplified block 0 slot for slot, with Traditional
            ' characters.
            GetActionName(1) = "公共停機報警"
            GetActionName(2) = "公共警告報警"
            GetActionName(3) = "公共跳閘停機報警"
            GetActionName(4) = "公共跳閘不停機"
            GetActionName(5) = "公共跳閘停機報警和公共停機報警"
            GetActionName(6) = "保留"
            GetActionName(7) = "保留"
            GetActionName(8) = "系統在手動試機模式"   '8
            GetActionName(9) = "系統在自動模式"        '9
            GetActionName(10) = "系統在手動模式"    '10
            GetActionName(11) = "系統在停機模式"        '11
            GetActionName(12) = "保留"
            GetActionName(13) = "保留"
            GetActionName(14) = "保留"
            GetActionName(15) = "保留"

            ' Block 1, entries 16 to 31. The 母排/發電 split covers offsets 4 to 9 here, and both
            ' sides write the same start-failure text at offset 8.
            i = 16
            ' i is 16, and block 1 fills entries 16 to 31 as in the Simplified branch.
            GetActionName(i + 0) = "緊急停機報警"
            GetActionName(i + 1) = "超速報警停機"
            GetActionName(i + 2) = "欠速停機"
            GetActionName(i + 3) = "速度信號丟失"
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 4) = "母排過頻停機"
                GetActionName(i + 5) = "母排欠頻停機"
                GetActionName(i + 6) = "母排過壓停機"
                GetActionName(i + 7) = "母排欠壓停機"
                GetActionName(i + 8) = "起動失敗報警"
                GetActionName(i + 9) = "母排過流停機"
            Else
                GetActionName(i + 4) = "發電過頻停機"
                GetActionName(i + 5) = "發電欠頻停機"
                GetActionName(i + 6) = "發電過壓停機"
                GetActionName(i + 7) = "發電欠壓停機"
                GetActionName(i + 8) = "起動失敗報警"
                GetActionName(i + 9) = "發電過流停機"
            End If
            ' Same model test as the other languages for offset 10, entry 26.
            If InitValue(0) = "HGM9310MPU(CAN)" Or InitValue(0) = "HGM9320MPU(CAN)" Then
                GetActionName(i + 10) = "維護1時間到"
            Else
                GetActionName(i + 10) = "維護時間到停機"
            End If

            GetActionName(i + 11) = "ECU報警停機"
            GetActionName(i + 12) = "逆功率報警停機"
            GetActionName(i + 13) = "過功率報警停機"
            GetActionName(i + 14) = "溫度高輸入報警停機"
            GetActionName(i + 15) = "油壓低輸入報警停機"
            ' i becomes 32. Block 2 matches the Simplified entries 32 to 47, including the bus
            ' split at offsets 3 and 4 and the HGM9120 swap at offset 7.
            i = i + 16

            GetActionName(i + 0) = "ECU通信失敗報警停機"
            GetActionName(i + 1) = "MSC ID錯誤報警停機"
            GetActionName(i + 2) = "電壓總線錯誤報警停機"
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 3) = "母排相序錯誤報警停機"
                GetActionName(i + 4) = "市電總線相序錯誤停機"
            Else
                GetActionName(i + 3) = "發電相序錯誤報警停機"
                GetActionName(i + 4) = "電壓總線相序錯誤停機"
            End If
            GetActionName(i + 5) = "電流不平衡報警停機"
            GetActionName(i + 6) = "接地故障報警停機"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 7) = "燃油洩漏故障"
            Else
                GetActionName(i + 7) = "失磁故障報警停機"
            End If

            GetActionName(i + 8) = "溫度開路停機"
            GetActionName(i + 9) = "溫度高報警停機"
            GetActionName(i + 10) = "溫度低報警停機"
            GetActionName(i + 11) = "MSC 優先級錯誤報警停機"
            GetActionName(i + 12) = "油壓開路停機"
            GetActionName(i + 13) = "油壓高報警停機"
            GetActionName(i + 14) = "油壓低報警停機"
            GetActionName(i + 15) = "保留"

            ' Block 3, entries 48 to 63, with the same HGM9120 split as the Simplified branch.
            i = i + 16
            GetActionName(i + 0) = "液位開路停機"
            GetActionName(i + 1) = "液位高報警停機"
            GetActionName(i + 2) = "液位低報警停機"
            GetActionName(i + 3) = "保留"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 4) = "油溫傳感器開路"
                GetActionName(i + 5) = "油溫高停機"
                GetActionName(i + 6) = "油溫低停機"
                GetActionName(i + 7) = "保留"

                GetActionName(i + 8) = "箱溫傳感器開路"
                GetActionName(i + 9) = "箱溫高停機"
                GetActionName(i + 10) = "箱溫低停機"
                GetActionName(i + 11) = "保留"

                GetActionName(i + 12) = "可編程1開路停機"
                GetActionName(i + 13) = "可編程1高停機"
                GetActionName(i + 14) = "可編程1低停機"
                GetActionName(i + 15) = "保留"
            Else
                GetActionName(i + 4) = "可編程1開路停機"
                GetActionName(i + 5) = "可編程1高停機"
                GetActionName(i + 6) = "可編程1低停機"
                GetActionName(i + 7) = "保留"

                GetActionName(i + 8) = "可編程2開路停機"
                GetActionName(i + 9) = "可編程2高停機"
                GetActionName(i + 10) = "可編程2低停機"
                GetActionName(i + 11) = "保留"

                GetActionName(i + 12) = "可編程3開路停機"
                GetActionName(i + 13) = "可編程3高停機"
                GetActionName(i + 14) = "可編程3低停機"
                GetActionName(i + 15) = "保留"
            End If

            ' i is 64. Block 4 uses the same HGM9120 split at offsets 0 to 2 as the Simplified
            ' branch, with 輸入模塊 on all three non-HGM9120 lines.
            i = i + 16
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 0) = "可編程2開路停機"
                GetActionName(i + 1) = "可編程2高停機"
                GetActionName(i + 2) = "可編程2低停機"
            Else
                GetActionName(i + 0) = "輸入模塊1傳感器1開路"
                GetActionName(i + 1) = "輸入模塊1傳感器1高報警停機"
                GetActionName(i + 2) = "輸入模塊1傳感器1低報警停機"
            End If
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "輸入模塊1傳感器2開路"
            GetActionName(i + 5) = "輸入模塊1傳感器2高報警停機"
            GetActionName(i + 6) = "輸入模塊1傳感器2低報警停機"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "輸入模塊1傳感器3開路"
            GetActionName(i + 9) = "輸入模塊1傳感器3高報警停機"
            GetActionName(i + 10) = "輸入模塊1傳感器3低報警停機"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "輸入模塊1傳感器4開路"
            GetActionName(i + 13) = "輸入模塊1傳感器4高報警停機"
            GetActionName(i + 14) = "輸入模塊1傳感器4低報警停機"
            GetActionName(i + 15) = "保留"

            ' i is 80, so input module 2 fills entries 80 to 95 in the four-offset sensor layout.
            i = i + 16
            GetActionName(i + 0) = "輸入模塊2傳感器1開路"
            GetActionName(i + 1) = "輸入模塊2傳感器1高報警停機"
            GetActionName(i + 2) = "輸入模塊2傳感器1低報警停機"
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "輸入模塊2傳感器2開路"
            GetActionName(i + 5) = "輸入模塊2傳感器2高報警停機"
            GetActionName(i + 6) = "輸入模塊2傳感器2低報警停機"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "輸入模塊2傳感器3開路"
            GetActionName(i + 9) = "輸入模塊2傳感器3高報警停機"
            GetActionName(i + 10) = "輸入模塊2傳感器3低報警停機"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "輸入模塊2傳感器4開路"
            GetActionName(i + 13) = "輸入模塊2傳感器4高報警停機"
            GetActionName(i + 14) = "輸入模塊2傳感器4低報警停機"
            GetActionName(i + 15) = "保留"

            ' i is 96, so input module 3 fills entries 96 to 111.
            i = i + 16
            GetActionName(i + 0) = "輸入模塊3傳感器1開路"
            GetActionName(i + 1) = "輸入模塊3傳感器1高報警停機"
            GetActionName(i + 2) = "輸入模塊3傳感器1低報警停機"
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "輸入模塊3傳感器2開路"
            GetActionName(i + 5) = "輸入模塊3傳感器2高報警停機"
            GetActionName(i + 6) = "輸入模塊3傳感器2低報警停機"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "輸入模塊3傳感器3開路"
            GetActionName(i + 9) = "輸入模塊3傳感器3高報警停機"
            GetActionName(i + 10) = "輸入模塊3傳感器3低報警停機"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "輸入模塊3傳感器4開路"
            GetActionName(i + 13) = "輸入模塊3傳感器4高報警停機"
            GetActionName(i + 14) = "輸入模塊3傳感器4低報警停機"
            GetActionName(i + 15) = "保留"

            ' i is 112, so input module 4 fills entries 112 to 127.
            i = i + 16
            GetActionName(i + 0) = "輸入模塊4傳感器1開路"
            GetActionName(i + 1) = "輸入模塊4傳感器1高報警停機"
            GetActionName(i + 2) = "輸入模塊4傳感器1低報警停機"
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "輸入模塊4傳感器2開路"
            GetActionName(i + 5) = "輸入模塊4傳感器2高報警停機"
            GetActionName(i + 6) = "輸入模塊4傳感器2低報警停機"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "輸入模塊4傳感器3開路"
            GetActionName(i + 9) = "輸入模塊4傳感器3高報警停機"
            GetActionName(i + 10) = "輸入模塊4傳感器3低報警停機"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "輸入模塊4傳感器4開路"
            GetActionName(i + 13) = "輸入模塊4傳感器4高報警停機"
            GetActionName(i + 14) = "輸入模塊4傳感器4低報警停機"
            GetActionName(i + 15) = "保留"

            ' Block 8, entries 128 to 143. The offsets come from JianKong9, as in the other
            ' branches.
            i = i + 16
            For t = 1 To 12
                ' The lookup key stays in Simplified Chinese even in this branch, because it has
                ' to match an enum member name. Only the text stored in the slot is Traditional.
                ' Writing the key in Traditional characters would make Enum.Parse throw.
                sName = "输入口" & t & "停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong9), sName))) = "輸入口" & t & "停機"
            Next
            ' This comes after the loop, so for HGM9120 entries 131 to 133 keep the (IN) names.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 3) = "溫度高停機(IN)"
                GetActionName(i + 4) = "油壓低停機(IN)"
                GetActionName(i + 5) = "液位低停機(IN)"
            End If

            ' Entries 140 to 143 are set to 保留 after the loop and the HGM9120 override, as in the
            ' other branches.
            GetActionName(i + 12) = "保留"
            GetActionName(i + 13) = "保留"
            GetActionName(i + 14) = "保留"
            GetActionName(i + 15) = "保留"

            ' i is 144. The keys stay Simplified so that JianKong10 resolves them, while the
            ' stored text uses the shorter Traditional form.
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "报警停机"
                    ' The shown text here is shorter than the key. For t = 2 and m = 3 it is
                    ' "輸入模塊2口3報警停機".
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong10), sName))) = "輸入模塊" & t & "口" & m & "報警停機"
                Next m
            Next t

            ' i is 160. Maintenance 2 and 3 are written before the Jiankong11 loops, as in the
            ' Simplified branch.
            i = i + 16
            GetActionName(i + 0) = "維護2時間到"
            GetActionName(i + 1) = "維護3時間到"

            For t = 2 To 4
                sName = "扩展输入模块" & t & "通信失败报警停机"
                ' For t = 2 this shows "輸入2通信失敗報警停機". The Simplified key is still needed to find
                ' the slot.
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong11), sName))) = "輸入" & t & "通信失敗報警停機"
            Next

            ' For t = 10 the stored text is "輸出10通信失敗報警停機", placed where Jiankong11 puts the
            ' Simplified key.
            For t = 1 To 10
                sName = "扩展输出模块" & t & "通信失败报警停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong11), sName))) = "輸出" & t & "通信失敗報警停機"
            Next
            ' Entry 175 is written after both loops, so it takes offset 15.
            GetActionName(i + 15) = "顯示1通信失敗報警停機"

            ' i is 176. Jiankong12 places display modules 2 to 4 and the keys 保留1 to 保留13.
            i = i + 16
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败报警停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong12), sName))) = "顯示" & t & "通信失敗報警停機"
            Next
            For t = 1 To 13
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong12), sName))) = "保留"
            Next

            ' i is 192. The Traditional text of each input is stored where Jiankong13 places the
            ' Simplified 跳闸停机 key.
            i = i + 16
            GetActionName(i + 0) = "過流跳閘停機"
            GetActionName(i + 1) = "維護時間到"
            GetActionName(i + 2) = "逆功率跳閘停機"
            GetActionName(i + 3) = "過功率跳閘停機"

            For t = 1 To 12
                sName = "输入口" & t & "跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong13), sName))) = "輸入口" & t & "跳閘停機"
            Next
            ' As in the other branches, this override is not tied to a model, so entries 199 to
            ' 201 always show the (IN) names.
            GetActionName(i + 7) = "溫度高跳閘停機(IN)"
            GetActionName(i + 8) = "油壓低跳閘停機(IN)"
            GetActionName(i + 9) = "液位低跳閘停機(IN)"

            ' i is 208. Here the Traditional text keeps the full 擴展輸入模塊 prefix, while block 9 of
            ' this branch uses the shorter 輸入模塊 form.
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "跳闸停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong14), sName))) = "擴展輸入模塊" & t & "輸入口" & m & "跳閘停機"
                Next m
            Next t

            ' i is 224. Input modules 1 to 3 and output modules 2 to 10 are placed through
            ' JianKong15.
            i = i + 16
            GetActionName(i + 0) = "GSM通信失敗"
            For t = 1 To 3
                sName = "扩展输入模块" & t & "通信失败跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong15), sName))) = "擴展輸入模塊" & t & "通信失敗跳閘停機"
            Next
            GetActionName(i + 04) = "維護2時間到"
            GetActionName(i + 05) = "維護3時間到"

            For t = 2 To 10
                sName = "扩展输出模块" & t & "通信失败跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong15), sName))) = "擴展輸出模塊" & t & "通信失敗跳閘停機"
            Next
            GetActionName(i + 15) = "顯示1通信失敗跳閘停機"

            ' i is 240. Display modules 2 to 4 go through Jiankong16, and offsets 3 to 15 are
            ' literal.
            i = i + 16
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong16), sName))) = "顯示" & t & "通信失敗跳閘停機"
            Next
            GetActionName(i + 3) = "市電輸出功率限制"
            GetActionName(i + 4) = "母排容量不足"
            GetActionName(i + 5) = "最少開機數未到達"
            GetActionName(i + 6) = "市電過頻跳閘停機"
            GetActionName(i + 7) = "市電欠頻跳閘停機"
            GetActionName(i + 8) = "市電過壓跳閘停機"
            GetActionName(i + 9) = "市電欠壓跳閘停機"
            GetActionName(i + 10) = "市電頻率變化跳閘停機"
            GetActionName(i + 11) = "市電矢量漂移跳閘停機"
            GetActionName(i + 12) = "同步失敗跳閘停機"
            GetActionName(i + 13) = "失磁故障跳閘停機"
            GetActionName(i + 14) = "接地故障跳閘停機"
            ' For HGM9120 this branch stores 燃油洩漏故障 at entry 255, and other models get the
            ' current-unbalance text.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 15) = "燃油洩漏故障"
            Else
                GetActionName(i + 15) = "電流不平衡跳閘停機"
            End If

            ' i is 256. Offset 0 is written inside the HGM9580 test below.
            i = i + 16
            GetActionName(i + 1) = "維護時間到"
            GetActionName(i + 2) = "逆功率"
            GetActionName(i + 3) = "過功率"
            ' HGM9580 shows 輸入口t跳閘, while the key keeps the Simplified 跳闸不停机 name.
            If InitValue(0) = "HGM9580" Then
                GetActionName(i + 0) = "過流跳閘"
                For t = 1 To 12
                    sName = "输入口" & t & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong17), sName))) = "輸入口" & t & "跳閘"
                Next
            Else
                GetActionName(i + 0) = "過流跳閘不停機"
                For t = 1 To 12
                    sName = "输入口" & t & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong17), sName))) = "輸入口" & t & "跳閘不停機"
                Next
            End If
            ' This comes after the loop, so for HGM9120 entries 263 to 265 keep the (IN) names.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 7) = "溫度高跳閘不停機(IN)"
                GetActionName(i + 8) = "油壓低跳閘不停機(IN)"
                GetActionName(i + 9) = "液位低跳閘不停機(IN)"
            End If
            ' i is 272. For t = 1 and m = 2 the stored text is "輸入模塊1輸入口2跳閘不停機".
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong18), sName))) = "輸入模塊" & t & "輸入口" & m & "跳閘不停機"
                Next
            Next

            ' i is 288. Entry 288 in this branch carries the 跳閘不停機 suffix.
            i = i + 16
            GetActionName(i + 0) = "GSM通信失敗跳閘不停機"
            For t = 1 To 3
                sName = "扩展输入模块" & t & "通信失败跳闸不停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong19), sName))) = "保留"
            Next

            GetActionName(i + 04) = "維護2時間到"
            GetActionName(i + 05) = "維護3時間到"

            For t = 2 To 10
                sName = "扩展输出模块" & t & "通信失败跳闸不停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong19), sName))) = "保留"
            Next

            GetActionName(i + 15) = "保留"

            ' i is 304. The display keys only locate slots that get 保留.
            i = i + 16
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败跳闸不停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong20), sName))) = "保留"
            Next
            GetActionName(i + 3) = "MSC ID錯誤"
            GetActionName(i + 4) = "電壓總線錯誤"
            GetActionName(i + 5) = "母排1相序錯誤"
            GetActionName(i + 6) = "母排2相序錯誤"
            GetActionName(i + 7) = "市電輸出功率限制"
            GetActionName(i + 8) = "母排容量不足"
            GetActionName(i + 9) = "市電開關失敗"
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 10) = "母排開關失敗"
            Else
                GetActionName(i + 10) = "發電開關失敗"
            End If

            ' Same three-way split as the Simplified branch for offsets 11 to 15, entries 315 to
            ' 319.
            If InitValue(0) = "HGM9580" Then
                GetActionName(i + 11) = "MSC模塊少跳閘"
                GetActionName(i + 12) = "失磁故障跳閘"
                GetActionName(i + 13) = "接地故障跳閘"
                GetActionName(i + 14) = "電流不平衡跳閘"
                GetActionName(i + 15) = "同步失敗跳閘"
            ElseIf InitValue(0) = "HGM9120" Then
                GetActionName(i + 11) = "MSC模塊少跳閘不停機"
                GetActionName(i + 12) = "失磁故障跳閘不停機"
                GetActionName(i + 13) = "接地故障跳閘不停機"
                GetActionName(i + 14) = "燃油洩漏跳閘不停機"
                GetActionName(i + 15) = "同步失敗跳閘不停機"
            Else
                GetActionName(i + 11) = "MSC模塊少跳閘不停機"
                GetActionName(i + 12) = "失磁故障跳閘不停機"
                GetActionName(i + 13) = "接地故障跳閘不停機"
                GetActionName(i + 14) = "電流不平衡跳閘不停機"
                GetActionName(i + 15) = "同步失敗跳閘不停機"
            End If

            ' i is 320, the first warning block. Offsets 3 to 7 follow the bus model test.
            i = i + 16
            GetActionName(i + 00) = "超速警告"
            GetActionName(i + 01) = "欠速警告"
            GetActionName(i + 02) = "速度信號丟失"
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 03) = "母排過頻警告"
                GetActionName(i + 04) = "母排欠頻警告"
                GetActionName(i + 05) = "母排過壓警告"
                GetActionName(i + 06) = "母排欠壓警告"
                GetActionName(i + 07) = "母排過流警告"
            Else
                GetActionName(i + 03) = "發電過頻警告"
                GetActionName(i + 04) = "發電欠頻警告"
                GetActionName(i + 05) = "發電過壓警告"
                GetActionName(i + 06) = "發電欠壓警告"
                GetActionName(i + 07) = "發電過流警告"
            End If
            GetActionName(i + 08) = "停機失敗警告"
            GetActionName(i + 09) = "充電失敗警告"   'Charge Alt Fail
            GetActionName(i + 10) = "電池過壓警告"   'Batt Over Volt
            GetActionName(i + 11) = "電池欠壓警告"   'Batt Under Volt
            GetActionName(i + 12) = "維護時間到警告"
            GetActionName(i + 13) = "逆功率警告"
            GetActionName(i + 14) = "過功率警告"
            GetActionName(i + 15) = "ECU警告"

            ' i is 336. Offsets 0 and 1 and offset 7 follow the bus model test, and offset 5
            ' follows the HGM9120 test.
            i = i + 16
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 00) = "母排缺相警告"
                GetActionName(i + 01) = "母排逆相序警告"
            Else
                GetActionName(i + 00) = "發電缺相警告"
                GetActionName(i + 01) = "發電逆相序警告"
            End If
            GetActionName(i + 02) = "同步失敗報警"
            GetActionName(i + 03) = "電流不平衡警告"
            GetActionName(i + 04) = "接地故障警告"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 05) = "燃油洩漏警告"
            Else
                GetActionName(i + 05) = "失磁故障警告"
            End If
            GetActionName(i + 06) = "市電開關失敗警告"
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 07) = "母排開關失敗警告"
            Else
                GetActionName(i + 07) = "發電開關失敗警告"
            End If
            GetActionName(i + 08) = "溫度傳感器開路"
            GetActionName(i + 09) = "溫度高警告"
            GetActionName(i + 10) = "溫度低警告"
            GetActionName(i + 11) = "最少開機數未達到"
            GetActionName(i + 12) = "油壓傳感器開路"
            GetActionName(i + 13) = "油壓高警告"
            GetActionName(i + 14) = "油壓低警告"
            GetActionName(i + 15) = "市電輸出功率限制"

            ' i is 352. It uses the same HGM9120 split as the Simplified block 22.
            i = i + 16
            GetActionName(i + 00) = "液位傳感器開路"
            GetActionName(i + 01) = "液位高警告"
            GetActionName(i + 02) = "液位低警告"
            GetActionName(i + 03) = "母排容量不足"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 04) = "油溫傳感器開路"
                GetActionName(i + 05) = "油溫高警告"
                GetActionName(i + 06) = "油溫低警告"
                GetActionName(i + 07) = "保留"

                GetActionName(i + 08) = "箱溫傳感器開路"
                GetActionName(i + 09) = "箱溫高警告"
                GetActionName(i + 10) = "箱溫2低警告"
                GetActionName(i + 11) = "保留"

                GetActionName(i + 12) = "可編程1開路"
                GetActionName(i + 13) = "可編程1高警告"
                GetActionName(i + 14) = "可編程1低警告"
                GetActionName(i + 15) = "保留"
            Else
                GetActionName(i + 04) = "可編程1開路"
                GetActionName(i + 05) = "可編程1高警告"
                GetActionName(i + 06) = "可編程1低警告"
                GetActionName(i + 07) = "保留"

                GetActionName(i + 08) = "可編程2開路"
                GetActionName(i + 09) = "可編程2高警告"
                GetActionName(i + 10) = "可編程2低警告"
                GetActionName(i + 11) = "保留"

                GetActionName(i + 12) = "可編程3開路"
                GetActionName(i + 13) = "可編程3高警告"
                GetActionName(i + 14) = "可編程3低警告"
                GetActionName(i + 15) = "保留"
            End If

            ' i is 368. Only offsets 0 to 2 depend on the model.
            i = i + 16
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 0) = "可編程2開路"
                GetActionName(i + 1) = "可編程2高警告"
                GetActionName(i + 2) = "可編程2低警告"
            Else
                GetActionName(i + 0) = "輸入模塊1傳感器1開路"
                GetActionName(i + 1) = "輸入模塊1傳感器1高警告"
                GetActionName(i + 2) = "輸入模塊1傳感器1低警告"
            End If

            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "輸入模塊1傳感器2開路"
            GetActionName(i + 5) = "輸入模塊1傳感器2高警告"
            GetActionName(i + 6) = "輸入模塊1傳感器2低警告"
            GetActionName(i + 7) = "保留"
            GetActionName(i + 8) = "輸入模塊1傳感器3開路"
            GetActionName(i + 9) = "輸入模塊1傳感器3高警告"
            GetActionName(i + 10) = "輸入模塊1傳感器3低警告"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "輸入模塊1傳感器4開路"
            GetActionName(i + 13) = "輸入模塊1傳感器4高警告"
            GetActionName(i + 14) = "輸入模塊1傳感器4低警告"
            GetActionName(i + 15) = "保留"

            ' i is 384, input module 2 warnings. The text is stored as written at each literal
            ' offset.
            i = i + 16
            GetActionName(i + 0) = "輸入模塊2傳感器1開路"
            GetActionName(i + 1) = "輸入模塊2傳感器1高警告"
            GetActionName(i + 2) = "輸入模塊2傳感器1低警告"
            GetActionName(i + 3) = "保留"
            GetActionName(i + 4) = "輸入模塊2傳感器2開路"
            GetActionName(i + 5) = "輸入模塊2傳感器2高警告"
            GetActionName(i + 6) = "輸入模塊2傳感器2低警告"
            GetActionName(i + 7) = "保留"

            GetActionName(i + 8) = "輸入模塊2傳感器3開路"
            GetActionName(i + 9) = "輸入模塊2傳感器3高警告"
            GetActionName(i + 10) = "輸入傳感器2傳感器3低警告"
            GetActionName(i + 11) = "保留"

            GetActionName(i + 12) = "輸入模塊2傳感器4開路"
            GetActionName(i + 13) = "輸入模塊2傳感器4高警告"
            GetActionName(i + 14) = "輸入傳感器2傳感器4低警告"
            GetActionName(i + 15) = "保留"

            ' i is 400, input module 3 warnings.
            i = i + 16
            GetActionName(i + 0) = "輸入模塊3傳感器1開路"
            GetActionName(i + 1) = "輸入模塊3傳感器1高警告"
            GetActionName(i + 2) = "輸入傳感器3傳感器1低警告"
            GetActionName(i + 3) = "保留"

            GetActionName(i + 4) = "輸入模塊3傳感器2開路"
            GetActionName(i + 5) = "輸入模塊3傳感器2高警告"
            GetActionName(i + 6) = "輸入傳感器3傳感器2低警告"
            GetActionName(i + 7) = "保留"

            GetActionName(i + 8) = "輸入模塊3傳感器3開路"
            GetActionName(i + 9) = "輸入模塊3傳感器3高警告"
            GetActionName(i + 10) = "輸入傳感器3傳感器3低警告"
            GetActionName(i + 11) = "保留"

            GetActionName(i + 12) = "輸入模塊3傳感器4開路"
            GetActionName(i + 13) = "輸入模塊3傳感器4高警告"
            GetActionName(i + 14) = "輸入傳感器3傳感器4低警告"
            GetActionName(i + 15) = "保留"

            ' i is 416, input module 4 warnings.
            i = i + 16
            GetActionName(i + 0) = "輸入模塊4傳感器1開路"
            GetActionName(i + 1) = "輸入模塊4傳感器1高警告"
            GetActionName(i + 2) = "輸入傳感器4傳感器1低警告"
            GetActionName(i + 3) = "保留"

            GetActionName(i + 4) = "輸入模塊4傳感器2開路"
            GetActionName(i + 5) = "輸入模塊4傳感器2高警告"
            GetActionName(i + 6) = "輸入傳感器4傳感器2低警告"
            GetActionName(i + 7) = "保留"

            GetActionName(i + 8) = "輸入模塊4傳感器3開路"
            GetActionName(i + 9) = "輸入模塊4傳感器3高警告"
            GetActionName(i + 10) = "輸入傳感器4傳感器3低警告"
            GetActionName(i + 11) = "保留"

            GetActionName(i + 12) = "輸入模塊4傳感器4開路"
            GetActionName(i + 13) = "輸入模塊4傳感器4高警告"
            GetActionName(i + 14) = "輸入傳感器4傳感器4低警告"
            GetActionName(i + 15) = "保留"

            ' i is 432. JianKong28 places input modules 1 to 4 and output modules 1 to 10 between
            ' the literal offsets 0 and 15.
            i = i + 16

            GetActionName(i + 00) = "GSM通信失敗警告"
            For t = 1 To 4
                sName = "扩展输入模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong28), sName))) = "輸入模塊" & t & "通信失敗警告"
            Next
            For t = 1 To 10
                sName = "扩展输出模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong28), sName))) = "輸出模塊" & t & "通信失敗警告"
            Next
            GetActionName(i + 15) = "顯示模塊1通信失敗警告"

            ' Block 28, entries 448 to 463, placed through JianKong29 as in the other branches.
            i = i + 16
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong29), sName))) = "顯示模塊" & t & "通信失敗警告"
            Next
            GetActionName(i + 3) = "市電過頻警告"
            GetActionName(i + 4) = "市電欠頻警告"
            GetActionName(i + 5) = "市電過壓警告"
            GetActionName(i + 6) = "市電欠壓警告"
            GetActionName(i + 7) = "市電頻率變化警告"
            GetActionName(i + 8) = "市電矢量漂移警告"
            GetActionName(i + 9) = "頻率誤差大警告"
            GetActionName(i + 10) = "MSC模塊少警告"
            GetActionName(i + 11) = "保留1"

            GetActionName(i + 12) = "維護1時間到"
            GetActionName(i + 13) = "維護2時間到"
            GetActionName(i + 14) = "維護3時間到"
            GetActionName(i + 15) = "保留2"

            ' i is 464. The twelve input warnings are placed through JianKong30 before the HGM9120
            ' override.
            i = i + 16
            For t = 1 To 12
                sName = "输入口" & t & "警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong30), sName))) = "輸入口" & t & "警告"
            Next
            ' This comes after the loop, so for HGM9120 entries 471 to 473 keep the (IN) names.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 7) = "溫度高警告(IN)"
                GetActionName(i + 8) = "油壓低警告(IN)"
                GetActionName(i + 9) = "液位低警告(IN)"
            End If

            ' These reserved writes come after the override, so they are the last writes to this
            ' block.
            For t = 1 To 4
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong30), sName))) = "保留"
            Next

            ' i is 480. For t = 2 and m = 4 the stored text is "輸入模塊2輸入口4警告".
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "警告"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong31), sName))) = "輸入模塊" & t & "輸入口" & m & "警告"
                Next
            Next

            ' i is 496. Output modules stop at 8, and 9 and 10 are written literally in the next
            ' block.
            i = i + 16
            GetActionName(i + 0) = "維護1時間到"
            GetActionName(i + 1) = "維護2時間到"
            GetActionName(i + 2) = "維護3時間到"
            GetActionName(i + 3) = "GSM通信失敗"

            For t = 1 To 4
                sName = "扩展输入模块" & t & "通信失败指示"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong32), sName))) = "輸入模塊" & t & "通信失敗指示"
            Next
            For t = 1 To 8
                sName = "扩展输出模块" & t & "通信失败指示"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong32), sName))) = "輸出模塊" & t & "通信失敗指示"
            Next
            ' i is 512. Entries 512 to 527 are all literal.
            i = i + 16
            GetActionName(i + 0) = "輸出模塊9通信失敗指示"
            GetActionName(i + 1) = "輸出模塊10通信失敗指示"
            GetActionName(i + 2) = "顯示模塊1通信失敗指示"
            GetActionName(i + 3) = "顯示模塊2通信失敗指示"
            GetActionName(i + 4) = "顯示模塊3通信失敗指示"
            GetActionName(i + 5) = "顯示模塊4通信失敗指示"
            GetActionName(i + 6) = "自動模式輸入"
            GetActionName(i + 7) = "自動模式失效"
            GetActionName(i + 8) = "GSM禁止開機"
            GetActionName(i + 9) = "功率管理模式"
            GetActionName(i + 10) = "選擇性配置1"
            GetActionName(i + 11) = "選擇性配置2"
            GetActionName(i + 12) = "選擇性配置3"
            GetActionName(i + 13) = "過流指示"
            GetActionName(i + 14) = "逆功率指示"
            GetActionName(i + 15) = "過功率指示"

            ' i is 528. Offsets 12 to 15 are written after the input loop, so they win over any
            ' input the enum places there.
            i = i + 16
            For t = 1 To 12
                sName = "输入口" & t & "指示"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong34), sName))) = "輸入口" & t & "指示"
            Next
            GetActionName(i + 12) = "保留"
            GetActionName(i + 13) = "失磁故障"
            GetActionName(i + 14) = "接地故障"
            GetActionName(i + 15) = "電流不平衡"

            ' i is 544. Offsets 0 to 7 are literal, and the JianKong35 keys fill the rest with 保留.
            i = i + 16
            GetActionName(i + 0) = "市電正常"
            GetActionName(i + 1) = "市電異常"
            GetActionName(i + 2) = "發電機開機"
            GetActionName(i + 3) = "發電機停機"
            GetActionName(i + 4) = "市電帶載"
            GetActionName(i + 5) = "發電帶載"
            GetActionName(i + 6) = "系統在自動模式"
            GetActionName(i + 7) = "系統不在自動模式"
            For t = 3 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "指示"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong35), sName))) = "保留"
                Next
            Next

            ' i is 560. The emergency input is at offset 0, and inputs 1 to 7 go through
            ' JianKong36.
            i = i + 16

            GetActionName(i + 0) = "緊急輸入口狀態"
            For t = 1 To 7
                sName = "输入口" & t & "状态"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong36), sName))) = "輸入口" & t & "狀態"
            Next
            GetActionName(i + 8) = "保留"
            GetActionName(i + 9) = "保留"
            GetActionName(i + 10) = "保留"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "保留"
            GetActionName(i + 13) = "保留"
            GetActionName(i + 14) = "保留"
            GetActionName(i + 15) = "保留"

            ' i is 576. Every JianKong37 slot shows 保留.
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong37), sName))) = "保留"
                Next
            Next

            ' i is 592. For t = 3 the stored text is "可編程輸出口3狀態", placed by the Simplified key
            ' "可编程输出口3状态".
            i = i + 16
            GetActionName(i + 0) = "燃油繼電器輸出狀態"
            GetActionName(i + 1) = "起動繼電器輸出狀態"
            For t = 1 To 6
                sName = "可编程输出口" & t & "状态"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong38), sName))) = "可編程輸出口" & t & "狀態"
            Next
            GetActionName(i + 8) = "保留"
            GetActionName(i + 9) = "保留"
            GetActionName(i + 10) = "保留"
            GetActionName(i + 11) = "保留"
            GetActionName(i + 12) = "保留"
            GetActionName(i + 13) = "保留"
            GetActionName(i + 14) = "保留"
            GetActionName(i + 15) = "保留"

            ' i is 608. The five output-module blocks from here fill entries 608 to 687 with 保留,
            ' as in the Simplified branch.
            i = i + 16
            For t = 1 To 2
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong39), sName))) = "保留"
                Next
            Next
            i = i + 16
            For t = 3 To 4
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong40), sName))) = "保留"
                Next
            Next
            i = i + 16
            For t = 5 To 6
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong41), sName))) = "保留"
                Next
            Next
            i = i + 16
            For t = 7 To 8
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong42), sName))) = "保留"
                Next
            Next
            i = i + 16
            For t = 9 To 10
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong43), sName))) = "保留"
                Next
            Next

            ' i is 688. The eight LED and state texts are literal, and the JianKong44 keys fill
            ' the rest.
            i = i + 16
            GetActionName(i + 0) = "市電正常"
            GetActionName(i + 1) = "市電合閘"
            GetActionName(i + 2) = "發電正常"
            GetActionName(i + 3) = "發電合閘"
            GetActionName(i + 4) = "可編程LED1狀態"
            GetActionName(i + 5) = "可編程LED2狀態"
            GetActionName(i + 6) = "可編程LED3狀態"
            GetActionName(i + 7) = "可編程LED4狀態"
            For t = 1 To 8
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong44), sName))) = "保留"
            Next

            ' i is 704, the last block written in this branch, ending at entry 719.
            i = i + 16
            GetActionName(i + 0) = "市電異常"
            GetActionName(i + 1) = "市電過壓"
            GetActionName(i + 2) = "市電欠壓"
            GetActionName(i + 3) = "市電過頻"
            GetActionName(i + 4) = "市電欠頻"
            GetActionName(i + 5) = "市電缺相"
            GetActionName(i + 6) = "市電逆相序"
            For t = 1 To 9
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong45), sName))) = "保留"
            Next

        ElseIf My.Settings.Language = Language.英文 Then                         '如果是英语
            ' Language 1 branch, English. It uses the same block starts as the two Chinese
            ' branches.
            GetActionName(00) = "Common Alarm"
            ' Two-digit literals such as 08 and 09 in this branch are plain decimal indices, so
            ' entries 8 and 9 hold Test Mode and Auto Mode.
            GetActionName(01) = "Common Shutdown Alarm"
            GetActionName(02) = "Common Warn Alarm"
            GetActionName(03) = "Common Trip and Stop Warn"
            GetActionName(04) = "Common Trip"
            GetActionName(05) = "Common Trip and  Common Shutdown  Alarm"
            GetActionName(06) = "Reserved"
            GetActionName(07) = "Reserved"
            GetActionName(08) = "Test Mode"   '8
            GetActionName(09) = "Auto Mode"        '9
            GetActionName(10) = "Manual Mode"    '10
            GetActionName(11) = "Stop Mode"        '11
            GetActionName(12) = "Reserved"
            GetActionName(13) = "Reserved"
            GetActionName(14) = "Reserved"
            GetActionName(15) = "Reserved"

            ' i is 16. Block 1 fills entries 16 to 31 with English text.
            i = 16
            GetActionName(i + 00) = "Emergency Stop"
            GetActionName(i + 01) = "Over Speed Shutdown"
            GetActionName(i + 02) = "Under Speed Shutdown"
            GetActionName(i + 03) = "Loss of Speed Signal"
            ' Here offsets 4 to 9, entries 20 to 25, have the same English text for every model.
            ' Only offset 10 depends on the model.
            GetActionName(i + 04) = "Over Frequency"
            GetActionName(i + 05) = "Low Frequency"
            GetActionName(i + 06) = "Over Voltage"
            GetActionName(i + 07) = "Low Voltage"
            GetActionName(i + 08) = "Start Failure"
            GetActionName(i + 09) = "Over Current"
            ' Same MPU(CAN) test as the Chinese branches for entry 26.
            If InitValue(0) = "HGM9310MPU(CAN)" Or InitValue(0) = "HGM9320MPU(CAN)" Then
                GetActionName(i + 10) = "Maintenance 1 Due"
            Else
                GetActionName(i + 10) = "Maintenance Due"
            End If
            GetActionName(i + 11) = "ECU Shutdown"
            GetActionName(i + 12) = "Reverse Power"
            GetActionName(i + 13) = "Over Power"
            GetActionName(i + 14) = "High Temp"
            GetActionName(i + 15) = "OP Low"

            ' i is 32. Block 2 fills entries 32 to 47.
            i = i + 16
            GetActionName(i + 00) = "ECU Com Fail Shutdown"
            GetActionName(i + 01) = "MSC ID Error"
            GetActionName(i + 02) = "Volt Bus Error"
            ' Both offsets switch with the model. Bus Phase Seq Wrong sits at offset 3 for HGM9560
            ' and HGM9580 and at offset 4 for other models.
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 03) = "Bus Phase Seq Wrong"
                GetActionName(i + 04) = "Main Phase Seq Wrong"
            Else
                GetActionName(i + 03) = "Gen Phase Seq Wrong"
                GetActionName(i + 04) = "Bus Phase Seq Wrong"
            End If
            GetActionName(i + 05) = "Negative Seq Current"
            GetActionName(i + 06) = "Earth Fault"
            ' Entry 39 follows the HGM9120 swap, as in the Chinese branches.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 07) = "Fuel Usage Shutdown"
            Else
                GetActionName(i + 07) = "Loss of Excition"
            End If
            GetActionName(i + 08) = "Temp Sensor Open"
            GetActionName(i + 09) = "High Temp Shutdown"
            GetActionName(i + 10) = "Low Temp Shutdown"
            GetActionName(i + 11) = "MSC PRI Error"
            GetActionName(i + 12) = "Oil Pressure Open"
            GetActionName(i + 13) = "High OP Shutdown"
            GetActionName(i + 14) = "Low OP Shutdown"
            GetActionName(i + 15) = "Reserved"

            ' i is 48. Offsets 0 to 3 are shared, and the HGM9120 split follows.
            i = i + 16
            GetActionName(i + 00) = "Level Open"
            GetActionName(i + 01) = "High Level Shutdown"
            GetActionName(i + 02) = "Low Level Shutdown"

            GetActionName(i + 03) = "Reserved"
            ' Block 3, entries 48 to 63, with the same HGM9120 split as the Chinese branches.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 04) = "Oil Temp Sensor Open"
                GetActionName(i + 05) = "High Oil Temp Shutdown"
                GetActionName(i + 06) = "Low Oil Temp Shutdown"
                GetActionName(i + 07) = "Reserved"

                GetActionName(i + 08) = "Canopy Temp Sensor Open"
                GetActionName(i + 09) = "High Canopy Temp"
                GetActionName(i + 10) = "Low  Canopy Temp"
                GetActionName(i + 11) = "Reserved"
                GetActionName(i + 12) = "Flexible Sensor 1 Open"
                GetActionName(i + 13) = "Flexible Sensor 1 High"
                GetActionName(i + 14) = "Flexible Sensor 1 Low"
                GetActionName(i + 15) = "Reserved"
            Else
                GetActionName(i + 04) = "Flexible Sensor1 Open"
                GetActionName(i + 05) = "High Sensor1 Shutdown"
                GetActionName(i + 06) = "Low Sensor1 Shutdown"
                GetActionName(i + 07) = "Reserved"

                GetActionName(i + 08) = "Flexible Sensor2 Open"
                GetActionName(i + 09) = "High Sensor2 Shutdown"
                GetActionName(i + 10) = "Low Sensor2  Shutdown"
                GetActionName(i + 11) = "Reserved"
                GetActionName(i + 12) = "Flexible Sensor 3 Open"
                GetActionName(i + 13) = "Flexible Sensor 3 High"
                GetActionName(i + 14) = "Flexible Sensor 3 Low"
                GetActionName(i + 15) = "Reserved"
            End If

            ' i is 64. Only offsets 0 to 2 depend on the model.
            i = i + 16
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 0) = "Flexible Sensor 2 Open"
                GetActionName(i + 1) = "Flexible Sensor 2 High"
                GetActionName(i + 2) = "Flexible Sensor 2 Low"
            Else
                GetActionName(i + 0) = "EXP 1 Sensor 1 Open"
                GetActionName(i + 1) = "EXP 1 Sensor 1 High"
                GetActionName(i + 2) = "EXP 1 Sensor 1 Low"
            End If
            GetActionName(i + 3) = "Reserved"
            GetActionName(i + 4) = "EXP 1 Sensor 2 Open"
            GetActionName(i + 5) = "EXP 1 Sensor 2 High"
            GetActionName(i + 6) = "EXP 1 Sensor 2 Low"
            GetActionName(i + 7) = "Reserved"
            GetActionName(i + 8) = "EXP 1 Sensor 3 Open"
            GetActionName(i + 9) = "EXP 1 Sensor 3 High"
            GetActionName(i + 10) = "EXP 1 Sensor 3 Low"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "EXP 1 Sensor 4 Open"
            GetActionName(i + 13) = "EXP 1 Sensor 4 High"
            GetActionName(i + 14) = "EXP 1 Sensor 4 Low"
            GetActionName(i + 15) = "Reserved"

            ' i is 80. EXP 2 sensor s starts at offset 4 * (s - 1), so sensor 4 open is at entry
            ' 92.
            i = i + 16
            GetActionName(i + 0) = "EXP 2 Sensor 1 Open"
            GetActionName(i + 1) = "EXP 2 Sensor 1 High"
            GetActionName(i + 2) = "EXP 2 Sensor 1 Low"
            GetActionName(i + 3) = "Reserved"
            GetActionName(i + 4) = "EXP 2 Sensor 2 Open"
            GetActionName(i + 5) = "EXP 2 Sensor 2 High"
            GetActionName(i + 6) = "EXP 2 Sensor 2 Low"
            GetActionName(i + 7) = "Reserved"
            GetActionName(i + 8) = "EXP 2 Sensor 3 Open"
            GetActionName(i + 9) = "EXP 2 Sensor 3 High"
            GetActionName(i + 10) = "EXP 2 Sensor 3 Low"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "EXP 2 Sensor 4 Open"
            GetActionName(i + 13) = "EXP 2 Sensor 4 High"
            GetActionName(i + 14) = "EXP 2 Sensor 4 Low"
            GetActionName(i + 15) = "Reserved"

            ' i is 96, EXP 3 sensors.
            i = i + 16
            GetActionName(i + 0) = "EXP 3 Sensor 1 Open"
            GetActionName(i + 1) = "EXP 3 Sensor 1 High"
            GetActionName(i + 2) = "EXP 3 Sensor 1 Low"
            GetActionName(i + 3) = "Reserved"
            GetActionName(i + 4) = "EXP 3 Sensor 2 Open"
            GetActionName(i + 5) = "EXP 3 Sensor 2 High"
            GetActionName(i + 6) = "EXP 3 Sensor 2 Low"
            GetActionName(i + 7) = "Reserved"
            GetActionName(i + 8) = "EXP 3 Sensor 3 Open"
            GetActionName(i + 9) = "EXP 3 Sensor 3 High"
            GetActionName(i + 10) = "EXP 3 Sensor 3 Low"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "EXP 3 Sensor 4 Open"
            GetActionName(i + 13) = "EXP 3 Sensor 4 High"
            GetActionName(i + 14) = "EXP 3 Sensor 4 Low"
            GetActionName(i + 15) = "Reserved"

            ' i is 112, EXP 4 sensors.
            i = i + 16
            GetActionName(i + 0) = "EXP 4 Sensor 1 Open"
            GetActionName(i + 1) = "EXP 4 Sensor 1 High"
            GetActionName(i + 2) = "EXP 4 Sensor 1 Low"
            GetActionName(i + 3) = "Reserved"
            GetActionName(i + 4) = "EXP 4 Sensor 2 Open"
            GetActionName(i + 5) = "EXP 4 Sensor 2 High"
            GetActionName(i + 6) = "EXP 4 Sensor 2 Low"
            GetActionName(i + 7) = "Reserved"
            GetActionName(i + 8) = "EXP 4 Sensor 3 Open"
            GetActionName(i + 9) = "EXP 4 Sensor 3 High"
            GetActionName(i + 10) = "EXP 4 Sensor 3 Low"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "EXP 4 Sensor 4 Open"
            GetActionName(i + 13) = "EXP 4 Sensor 4 High"
            GetActionName(i + 14) = "EXP 4 Sensor 4 Low"
            GetActionName(i + 15) = "Reserved"

            ' i is 128. JianKong9 places the 12 input shutdowns.
            i = i + 16
            For t = 1 To 12
                ' The key is the same Simplified Chinese name as in the other branches, because
                ' the enum members carry those names. The English text is built separately on the
                ' next line.
                sName = "输入口" & t & "停机"
                ' No spaces are added around t, so t = 3 stores "Aux Input3Shutdown".
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong9), sName))) = "Aux Input" & t & "Shutdown"
            Next
            ' This comes after the loop, so for HGM9120 entries 131 to 133 keep the (IN) names.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 3) = "High Temp Shutdown(IN)"
                GetActionName(i + 4) = "Low OP Shutdown(IN)"
                GetActionName(i + 5) = "Low Level Shutdown(IN)"
            End If

            ' Entries 140 to 143 are reserved after the loop and the HGM9120 override.
            GetActionName(i + 12) = "Reserved"
            GetActionName(i + 13) = "Reserved"
            GetActionName(i + 14) = "Reserved"
            GetActionName(i + 15) = "Reserved"

            ' i is 144. The sixteen JianKong10 keys fill the block.
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "报警停机"
                    ' No space is added around m, so t = 2 and m = 3 give "EXP 2Input3Shutdown".
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong10), sName))) = "EXP " & t & "Input" & m & "Shutdown"
                Next m
            Next t

            ' i is 160. Maintenance 2 and 3 come first, and then the Jiankong11 loops.
            i = i + 16
            GetActionName(i + 0) = "Maintenance 2 Due"
            GetActionName(i + 1) = "Maintenance 3 Due"
            For t = 2 To 4
                sName = "扩展输入模块" & t & "通信失败报警停机"
                ' For t = 2 this shows "Input-Mod2Com Fail".
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong11), sName))) = "Input-Mod" & t & "Com Fail"
            Next

            For t = 1 To 10
                sName = "扩展输出模块" & t & "通信失败报警停机"
                ' For t = 10 this stores "Output-Mod10Com Fail".
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong11), sName))) = "Output-Mod" & t & "Com Fail"
            Next
            GetActionName(i + 15) = "Display-Mod 1 Com Fail"

            ' i is 176. Display modules 2 to 4 and 保留1 to 保留13 fill the block.
            i = i + 16
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败报警停机"
                ' A space follows Display-Mod here, so t = 3 stores "Display-Mod 3Com Fail". Block
                ' 15 below has no space and stores "Display-Mod3Com Fail".
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong12), sName))) = "Display-Mod " & t & "Com Fail"
            Next
            For t = 1 To 13
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong12), sName))) = "Reserved"
            Next

            ' i is 192. Offsets 0 to 3 are literal before the Jiankong13 loop.
            i = i + 16
            GetActionName(i + 0) = "Over Current"
            GetActionName(i + 1) = "Maintenance Due"
            GetActionName(i + 2) = "Reverse Power"
            GetActionName(i + 3) = "Over Power"

            For t = 1 To 12
                sName = "输入口" & t & "跳闸停机"
                ' For t = 1 this stores "Input1ELE Trip".
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong13), sName))) = "Input" & t & "ELE Trip"
            Next
            ' Not tied to a model, as in the other branches, so entries 199 to 201 always show the
            ' (IN) names.
            GetActionName(i + 7) = "High Temp Trip(IN)"
            GetActionName(i + 8) = "Low OP Trip(IN)"
            GetActionName(i + 9) = "Low Level Trip(IN)"

            ' i is 208. For t = 1 and m = 2 the text is "EXP 1Input2ELE Trip".
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "跳闸停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong14), sName))) = "EXP " & t & "Input" & m & "ELE Trip"
                Next m
            Next t

            ' i is 224. Input modules 1 to 3 and output modules 2 to 10 go through JianKong15.
            i = i + 16
            GetActionName(i + 0) = "GSM Com Failure"
            For t = 1 To 3
                sName = "扩展输入模块" & t & "通信失败跳闸停机"
                ' A space comes before Com in this block, so t = 1 stores "Input-Mod1 Com Fail".
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong15), sName))) = "Input-Mod" & t & " Com Fail"
            Next
            GetActionName(i + 4) = "Maintenance 2 Due"
            GetActionName(i + 5) = "Maintenance 3 Due"

            For t = 2 To 10
                sName = "扩展输出模块" & t & "通信失败跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong15), sName))) = "Output-Mod" & t & " Com Fail"
            Next
            GetActionName(i + 15) = "Display-Mod 1 Com Fail"

            ' i is 240. Display modules 2 to 4 go through Jiankong16.
            i = i + 16
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败跳闸停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong16), sName))) = "Display-Mod" & t & "Com Fail"
            Next
            ' Entries 243 to 254 are literal and shared by all models. Only entry 255 depends on
            ' the model.
            GetActionName(i + 3) = "Mains Export Power"
            GetActionName(i + 4) = "Bus Capacity Insuffice"
            GetActionName(i + 5) = "Min Sets Not Reached"
            GetActionName(i + 6) = "Mains Over Freq"
            GetActionName(i + 7) = "Mains Under Freq"
            GetActionName(i + 8) = "Mains Over Voltage"
            GetActionName(i + 9) = "Mains Under Voltage"
            GetActionName(i + 10) = "Mains ROCOF"
            GetActionName(i + 11) = "Mains Vector Shift"
            GetActionName(i + 12) = "Fail to Sync"
            GetActionName(i + 13) = "Loss of Excition"
            GetActionName(i + 14) = "Earth Fault"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 15) = "Fuel Usage ELE Trip"
            Else
                GetActionName(i + 15) = "Negative Seq Current"
            End If

            ' i is 256. In this branch offset 0 is written before any model test and does not
            ' depend on the model.
            i = i + 16
            GetActionName(i + 0) = "Over Current"
            GetActionName(i + 1) = "Maintenance Due"
            GetActionName(i + 2) = "Reverse Power"
            GetActionName(i + 3) = "Over Power"

            ' Both sides of this test run the same loop with the same text, so the English names
            ' in this block do not depend on HGM9580. For t = 4 the stored text is "Input4Trip".
            If InitValue(0) = "HGM9580" Then
                For t = 1 To 12
                    sName = "输入口" & t & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong17), sName))) = "Input" & t & "Trip"
                Next
            Else
                For t = 1 To 12
                    sName = "输入口" & t & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong17), sName))) = "Input" & t & "Trip"
                Next
            End If

            ' This comes after the input loop, so for HGM9120 entries 263 to 265 keep the (IN)
            ' names.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 7) = "High Temp Trip(IN)"
                GetActionName(i + 8) = "Low OP Trip(IN)"
                GetActionName(i + 9) = "Low Level Trip(IN)"
            End If

            ' i is 272. t = 2 and m = 1 give "EXP2Input1 Trip".
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "跳闸不停机"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong18), sName))) = "EXP" & t & "Input" & m & " Trip"
                Next
            Next

            ' i is 288. Only offsets 0, 4 and 5 have specific text.
            i = i + 16
            GetActionName(i + 0) = "GSM communication failure trip"
            For t = 1 To 3
                sName = "扩展输入模块" & t & "通信失败跳闸不停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong19), sName))) = "Reserved"
            Next
            GetActionName(i + 04) = "Maintenance 2 Due"
            GetActionName(i + 05) = "Maintenance 3 Due"

            For t = 2 To 10
                sName = "扩展输出模块" & t & "通信失败跳闸不停机"
                GetActionName(i + CInt([Enum].Parse(GetType(Jiankong19), sName))) = "Reserved"
            Next
            GetActionName(i + 15) = "Reserved"

            ' i is 304. The display keys only locate 保留-style Reserved slots.
            i = i + 16
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败跳闸不停机"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong20), sName))) = "Reserved"
            Next
            GetActionName(i + 3) = "MSC ID Error"
            GetActionName(i + 4) = "Volt Bus Error"
            GetActionName(i + 5) = "Bus1 Phase Seq Wrong"
            GetActionName(i + 6) = "Bus2 Phase Seq Wrong"
            GetActionName(i + 7) = "Mains Export Power "
            GetActionName(i + 8) = "Bus Capacity Insuffice"
            GetActionName(i + 9) = "Mains Breaker Fail"
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 10) = "Bus Breaker Fail"
            Else
                GetActionName(i + 10) = "Gen Breaker Fail"
            End If

            ' Only HGM9120 is split out here. HGM9580 gets the same text as every other model.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 11) = "MSC Too Few Sets"
                GetActionName(i + 12) = "Loss of Excition"
                GetActionName(i + 13) = "Earth Fault"
                GetActionName(i + 14) = "Fuel Usage Trip"
                GetActionName(i + 15) = "Fail to Sync"
            Else
                GetActionName(i + 11) = "MSC Too Few Sets"
                GetActionName(i + 12) = "Loss of Excition"
                GetActionName(i + 13) = "Earth Fault"
                GetActionName(i + 14) = "Negative Seq Current"
                GetActionName(i + 15) = "Fail to Sync"
            End If

            ' i is 320, the first warning block.
            i = i + 16
            GetActionName(i + 0) = "Over Speed"
            GetActionName(i + 1) = "Under Speed"
            GetActionName(i + 2) = "Loss of Speed Signal"
            ' The 9560/9580 test changes only the wording of offsets 3 to 6, entries 323 to 326.
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 3) = "Over Frequency"
                GetActionName(i + 4) = "Under Frequency"
                GetActionName(i + 5) = "Over Voltage"
                GetActionName(i + 6) = "Under Voltage"
            Else
                GetActionName(i + 3) = "Gen Over Freq"
                GetActionName(i + 4) = "Gen Under Freq"
                GetActionName(i + 5) = "Gen Over Volt"
                GetActionName(i + 6) = "Gen Under Volt"
            End If
            ' In English, entry 327 is Over Current for every model, while the Chinese branches
            ' put this slot inside the bus model test.
            GetActionName(i + 7) = "Over Current"
            GetActionName(i + 8) = "Failed To Stop"
            GetActionName(i + 9) = "Charge Alternator Failure" 'Charge Alt Fail
            GetActionName(i + 10) = "Battery Over Volt"  'Batt Over Volt
            GetActionName(i + 11) = "Battery Under Volt"  'Batt Under Volt
            GetActionName(i + 12) = "MaintenanceOver Time"
            GetActionName(i + 13) = "Reverse Power"
            GetActionName(i + 14) = "Over Power"
            GetActionName(i + 15) = "ECU Warning"

            ' i is 336. Offsets 0, 1 and 7 follow the bus test, and offset 5 follows the HGM9120
            ' test.
            i = i + 16
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 0) = "Bus Loss of Phase"
                GetActionName(i + 1) = "Bus Phase Sequence Wrong"
            Else
                GetActionName(i + 0) = "Gen Loss of Phase"
                GetActionName(i + 1) = "Gen Phase Sequence Wrong"
            End If
            GetActionName(i + 2) = "Fail to Sync"
            GetActionName(i + 3) = "Negative Seq Current"
            GetActionName(i + 4) = "Earth Fault"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 5) = "Fuel Usage Warn"
            Else
                GetActionName(i + 5) = "Loss of Excition"
            End If
            GetActionName(i + 6) = "Mains Breaker Warn"
            If InitValue(0) = "HGM9560" Or InitValue(0) = "HGM9580" Then
                GetActionName(i + 7) = "Bus Breaker Warn"
            Else
                GetActionName(i + 7) = "Gen Breaker Warn"
            End If
            GetActionName(i + 8) = "Temp Sensor Open"
            GetActionName(i + 9) = "High Temp Warning"
            GetActionName(i + 10) = "Low Temp Warning"
            GetActionName(i + 11) = "Min Sets Not Reached"
            GetActionName(i + 12) = "OP Sensor Open"
            GetActionName(i + 13) = "High OP Warning"
            GetActionName(i + 14) = "Low OP Warning"
            GetActionName(i + 15) = "Mains Export Power "

            ' i is 352, with the same HGM9120 split as block 3.
            i = i + 16
            GetActionName(i + 00) = "Level Open"
            GetActionName(i + 01) = "High Level Warning"
            GetActionName(i + 02) = "Low Level Warning"
            GetActionName(i + 03) = "Bus Capacity Insuffice"
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 04) = "Oil Temp Sensor Open"
                GetActionName(i + 05) = "High Oil Temp"
                GetActionName(i + 06) = "Low Oil Temp"
                GetActionName(i + 07) = "Reserved"

                GetActionName(i + 08) = "CanopyTemp Sensor Open"
                GetActionName(i + 09) = "High Canopy Temp"
                GetActionName(i + 10) = "Low  Canopy Temp"
                GetActionName(i + 11) = "Reserved"

                GetActionName(i + 12) = "Flexible Sensor 1 Open"
                GetActionName(i + 13) = "Flexible Sensor 1 High"
                GetActionName(i + 14) = "Flexible Sensor 1 Low"
                GetActionName(i + 15) = "Reserved"
            Else
                GetActionName(i + 04) = "Sensor1 Open"
                GetActionName(i + 05) = "Sensor1 High"
                GetActionName(i + 06) = "Sensor1 Low"
                GetActionName(i + 07) = "Reserved"

                GetActionName(i + 08) = "Sensor2 Open"
                GetActionName(i + 09) = "Sensor2 High"
                GetActionName(i + 10) = "Sensor2 Low"
                GetActionName(i + 11) = "Reserved"

                GetActionName(i + 12) = "Sensor3 Open"
                GetActionName(i + 13) = "Sensor3 High"
                GetActionName(i + 14) = "Sensor3 Low"
                GetActionName(i + 15) = "Reserved"
            End If

            ' i is 368. Only offsets 0 to 2 depend on the model.
            i = i + 16
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 0) = "Flexible Sensor 2 Open"
                GetActionName(i + 1) = "Flexible Sensor 2 High"
                GetActionName(i + 2) = "Flexible Sensor 2 Low"
            Else
                GetActionName(i + 0) = "EXP 1 Sensor 1 Open"
                GetActionName(i + 1) = "EXP 1 Sensor 1 High"
                GetActionName(i + 2) = "EXP 1 Sensor 1 Low"
            End If

            GetActionName(i + 3) = "Reserved"
            GetActionName(i + 4) = "EXP 1 Sensor 2 Open"
            GetActionName(i + 5) = "EXP 1 Sensor 2 High"
            GetActionName(i + 6) = "EXP 1 Sensor 2 Low"
            GetActionName(i + 7) = "Reserved"
            GetActionName(i + 8) = "EXP 1 Sensor 3 Open"
            GetActionName(i + 9) = "EXP 1 Sensor 3 High"
            GetActionName(i + 10) = "EXP 1 Sensor 3 Low"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "EXP 1 Sensor 4 Open"
            GetActionName(i + 13) = "EXP 1 Sensor 4 High"
            GetActionName(i + 14) = "EXP 1 Sensor 4 Low"
            GetActionName(i + 15) = "Reserved"

            ' i is 384, EXP 2 sensor warnings.
            i = i + 16
            GetActionName(i + 0) = "EXP 2 Sensor 1 Open"
            GetActionName(i + 1) = "EXP 2 Sensor 1 High"
            GetActionName(i + 2) = "EXP 2 Sensor 1 Low"
            GetActionName(i + 3) = "Reserved"
            GetActionName(i + 4) = "EXP 2 Sensor 2 Open"
            GetActionName(i + 5) = "EXP 2 Sensor 2 High"
            GetActionName(i + 6) = "EXP 2 Sensor 2 Low"
            GetActionName(i + 7) = "Reserved"
            GetActionName(i + 8) = "EXP 2 Sensor 3 Open"
            GetActionName(i + 9) = "EXP 2 Sensor 3 High"
            GetActionName(i + 10) = "EXP 2 Sensor 3 Low"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "EXP 2 Sensor 4 Open"
            GetActionName(i + 13) = "EXP 2 Sensor 4 High"
            GetActionName(i + 14) = "EXP 2 Sensor 4 Low"
            GetActionName(i + 15) = "Reserved"

            ' i is 400, EXP 3 sensor warnings.
            i = i + 16
            GetActionName(i + 0) = "EXP 3 Sensor 1 Open"
            GetActionName(i + 1) = "EXP 3 Sensor 1 High"
            GetActionName(i + 2) = "EXP 3 Sensor 1 Low"
            GetActionName(i + 3) = "Reserved"
            GetActionName(i + 4) = "EXP 3 Sensor 2 Open"
            GetActionName(i + 5) = "EXP 3 Sensor 2 High"
            GetActionName(i + 6) = "EXP 3 Sensor 2 Low"
            GetActionName(i + 7) = "Reserved"

            GetActionName(i + 8) = "EXP 3 Sensor 3 Open"
            GetActionName(i + 9) = "EXP 3 Sensor 3 High"
            GetActionName(i + 10) = "EXP 3 Sensor 3 Low"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "EXP 3 Sensor 4 Open"
            GetActionName(i + 13) = "EXP 3 Sensor 4 High"
            GetActionName(i + 14) = "EXP 3 Sensor 4 Low"
            GetActionName(i + 15) = "Reserved"

            ' i is 416, EXP 4 sensor warnings.
            i = i + 16
            GetActionName(i + 0) = "EXP 4 Sensor 1 Open"
            GetActionName(i + 1) = "EXP 4 Sensor 1 High"
            GetActionName(i + 2) = "EXP 4 Sensor 1 Low"
            GetActionName(i + 3) = "Reserved"
            GetActionName(i + 4) = "EXP 4 Sensor 2 Open"
            GetActionName(i + 5) = "EXP 4 Sensor 2 High"
            GetActionName(i + 6) = "EXP 4 Sensor 2 Low"
            GetActionName(i + 7) = "Reserved"
            GetActionName(i + 8) = "EXP 4 Sensor 3 Open"
            GetActionName(i + 9) = "EXP 4 Sensor 3 High"
            GetActionName(i + 10) = "EXP 4 Sensor 3 Low"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "EXP 4 Sensor 4 Open"
            GetActionName(i + 13) = "EXP 4 Sensor 4 High"
            GetActionName(i + 14) = "EXP 4 Sensor 4 Low"
            GetActionName(i + 15) = "Reserved"

            ' i is 432. JianKong28 places input modules 1 to 4 and output modules 1 to 10 between
            ' the literal offsets 0 and 15.
            i = i + 16
            GetActionName(i + 00) = "GSM Com Failure Warning"
            For t = 1 To 4
                sName = "扩展输入模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong28), sName))) = "Input-Mod" & t & "Com Fail"
            Next
            For t = 1 To 10
                sName = "扩展输出模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong28), sName))) = "Output-Mod" & t & "Com Fail"
            Next
            GetActionName(i + 15) = "Display-Mod 1 Com Fail"

            ' i is 448. Display modules 2 to 4 go through JianKong29.
            i = i + 16
            For t = 2 To 4
                sName = "扩展显示模块" & t & "通信失败警告"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong29), sName))) = "Display-Mod" & t & "Com Fail"
            Next
            GetActionName(i + 3) = "Mains Over Freq"
            GetActionName(i + 4) = "Mains Under Freq"
            GetActionName(i + 5) = "Mains Over Voltage"
            GetActionName(i + 6) = "Mains Under Voltage"
            GetActionName(i + 7) = "Mains ROCOF"
            GetActionName(i + 8) = "Mains Vector Shift"
            GetActionName(i + 9) = "Freq Error Too High"
            GetActionName(i + 10) = "MSC Too Few Sets"
            GetActionName(i + 11) = "Reserved1"

            GetActionName(i + 12) = "Maintenance 1 Due"
            GetActionName(i + 13) = "Maintenance 2 Due"
            GetActionName(i + 14) = "Maintenance 3 Due"
            GetActionName(i + 15) = "Reserved2"

            ' i is 464. The twelve input warnings are placed before the HGM9120 override.
            i = i + 16
            For t = 1 To 12
                sName = "输入口" & t & "警告"
                ' A space precedes Warning, so t = 2 stores "Input2 Warning".
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong30), sName))) = "Input" & t & " Warning"
            Next
            ' This comes after the loop, so for HGM9120 entries 471 to 473 keep the (IN) names.
            If InitValue(0) = "HGM9120" Then
                GetActionName(i + 7) = "High Temp Warn(IN)"
                GetActionName(i + 8) = "Low OP Warn(IN)"
                GetActionName(i + 9) = "Low Level Warn(IN)"
            End If

            ' These reserved writes run after the override, so they are the last writes to this
            ' block.
            For t = 1 To 4
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong30), sName))) = "Reserved"
            Next

            ' i is 480. t = 4 and m = 4 give "EXP4Input4Warn".
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "警告"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong31), sName))) = "EXP" & t & "Input" & m & "Warn"
                Next
            Next

            ' i is 496. Output modules 1 to 8 go through JianKong32, and 9 and 10 follow
            ' literally.
            i = i + 16
            GetActionName(i + 0) = "Maintenance 1 Due"
            GetActionName(i + 1) = "Maintenance 2 Due"
            GetActionName(i + 2) = "Maintenance 3 Due"
            GetActionName(i + 3) = "GSM Com Fail"

            For t = 1 To 4
                sName = "扩展输入模块" & t & "通信失败指示"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong32), sName))) = "Input-Mod" & t & "Com Fail"
            Next
            For t = 1 To 8
                sName = "扩展输出模块" & t & "通信失败指示"
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong32), sName))) = "Output-Mod" & t & "Com Fail"
            Next

            ' i is 512. Entries 512 to 527 are all literal.
            i = i + 16
            GetActionName(i + 0) = "Output-Mod 9 Com Fail"
            GetActionName(i + 1) = "Output-Mod 10 Com Fail"
            GetActionName(i + 2) = "Display-Mod 1 Com Fail"
            GetActionName(i + 3) = "Display-Mod 2 Com Fail"
            GetActionName(i + 4) = "Display-Mod 3 Com Fail"
            GetActionName(i + 5) = "Display-Mod 4 Com Fail"
            GetActionName(i + 6) = "Auto Mode Lock"
            GetActionName(i + 7) = "Auto Mode Invalid."
            GetActionName(i + 8) = "GSM Start Inhibit"
            GetActionName(i + 9) = "Power Management Mode"
            GetActionName(i + 10) = "Alternative Configuration 1"
            GetActionName(i + 11) = "Alternative Configuration 2"
            GetActionName(i + 12) = "Alternative Configuration 3"
            GetActionName(i + 13) = "Over Current"
            GetActionName(i + 14) = "Reverse Power"
            GetActionName(i + 15) = "Over Power"

            ' i is 528. Offsets 12 to 15 are written after the input loop.
            i = i + 16
            For t = 1 To 12
                sName = "输入口" & t & "指示"
                ' For t = 12 this shows "Digital Input12Active".
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong34), sName))) = "Digital Input" & t & "Active"
            Next
            GetActionName(i + 12) = "Reserved"
            GetActionName(i + 13) = "Loss of Excition"
            GetActionName(i + 14) = "Earth Fault"
            GetActionName(i + 15) = "Negative Seq Current"

            ' i is 544. Eight literal state texts come first, and then the JianKong35 keys.
            i = i + 16
            GetActionName(i + 0) = "Mains OK"
            GetActionName(i + 1) = "Mains Abnormal"
            GetActionName(i + 2) = "Generator Start"
            GetActionName(i + 3) = "Generator Stop"
            GetActionName(i + 4) = "Mains Onload"
            GetActionName(i + 5) = "Gen Onload"
            GetActionName(i + 6) = "At Auto Mode"
            GetActionName(i + 7) = "Not at Auto Mode"
            For t = 3 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "指示"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong35), sName))) = "Reserved"
                Next
            Next

            ' i is 560. The emergency input is at offset 0, and inputs 1 to 7 go through
            ' JianKong36.
            i = i + 16
            GetActionName(i + 0) = "Emerge Stop Input State"
            For t = 1 To 7
                sName = "输入口" & t & "状态"
                ' For t = 7 this shows "Input7State", at the offset JianKong36 gives that member.
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong36), sName))) = "Input" & t & "State"
            Next
            GetActionName(i + 8) = "Reserved"
            GetActionName(i + 9) = "Reserved"
            GetActionName(i + 10) = "Reserved"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "Reserved"
            GetActionName(i + 13) = "Reserved"
            GetActionName(i + 14) = "Reserved"
            GetActionName(i + 15) = "Reserved"

            ' i is 576. Every JianKong37 slot stores Reserved.
            i = i + 16
            For t = 1 To 4
                For m = 1 To 4
                    sName = "扩展输入模块" & t & "输入口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong37), sName))) = "Reserved"
                Next
            Next

            ' i is 592. The relays are at offsets 0 and 1, and the outputs go through JianKong38.
            i = i + 16
            GetActionName(i + 0) = "Fuel Relay Output State"
            GetActionName(i + 1) = "Start Relay Output State"
            For t = 1 To 6
                sName = "可编程输出口" & t & "状态"
                ' For t = 6 this shows "Programmable Output6State".
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong38), sName))) = "Programmable Output" & t & "State"
            Next
            GetActionName(i + 8) = "Reserved"
            GetActionName(i + 9) = "Reserved"
            GetActionName(i + 10) = "Reserved"
            GetActionName(i + 11) = "Reserved"
            GetActionName(i + 12) = "Reserved"
            GetActionName(i + 13) = "Reserved"
            GetActionName(i + 14) = "Reserved"
            GetActionName(i + 15) = "Reserved"

            ' i is 608. The five output-module blocks fill entries 608 to 687 with Reserved.
            i = i + 16
            For t = 1 To 2
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong39), sName))) = "Reserved"
                Next
            Next
            i = i + 16
            For t = 3 To 4
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong40), sName))) = "Reserved"
                Next
            Next
            i = i + 16
            For t = 5 To 6
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong41), sName))) = "Reserved"
                Next
            Next
            i = i + 16
            For t = 7 To 8
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong42), sName))) = "Reserved"
                Next
            Next
            i = i + 16
            For t = 9 To 10
                For m = 1 To 8
                    sName = "扩展输出模块" & t & "输出口" & m & "状态"
                    GetActionName(i + CInt([Enum].Parse(GetType(JianKong43), sName))) = "Reserved"
                Next
            Next

            ' i is 688. Literal state and LED texts come first, and then the JianKong44 keys.
            i = i + 16
            GetActionName(i + 0) = "Mains OK"
            GetActionName(i + 1) = "Mains Breaker Closed"
            GetActionName(i + 2) = "Gen Normal"
            GetActionName(i + 3) = "Gen Breaker Closed"
            GetActionName(i + 4) = "Programmable LED 1 State"
            GetActionName(i + 5) = "Programmable LED 2 State"
            GetActionName(i + 6) = "Programmable LED 3 State"
            GetActionName(i + 7) = "Programmable LED 4 State"
            For t = 1 To 8
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong44), sName))) = "Reserved"
            Next

            ' Block 44, entries 704 to 719, is the last one written in this branch as well.
            i = i + 16
            ' i is 704. Seven mains texts and nine JianKong45 keys end the table at entry 719.
            GetActionName(i + 0) = "Mains Abnormal"
            GetActionName(i + 1) = "Mains Over Voltage"
            GetActionName(i + 2) = "Mains Under Voltage"
            GetActionName(i + 3) = "Mains Over Frequency"
            GetActionName(i + 4) = "Mains Under Frequency"
            GetActionName(i + 5) = "Mains Loss Of Phase"
            GetActionName(i + 6) = "Mains Reserve Phase"
            ' Nothing in any branch writes beyond entry 719. A bit whose code k * 16 + b falls in
            ' 720 to 751 finds Nothing, and FillAlarm skips it.
            For t = 1 To 9
                sName = "保留" & t
                GetActionName(i + CInt([Enum].Parse(GetType(JianKong45), sName))) = "Reserved"
            Next

        End If
    End Sub
#End Region

End Module
