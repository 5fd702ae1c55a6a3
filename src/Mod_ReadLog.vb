''' <summary>
''' Holds the log viewer's shared data and lookup tables. It declares two unsized two-dimensional
''' arrays for alarm words and display values, and three 29-entry label arrays in simplified
''' Chinese, traditional Chinese and English. It also declares enums that number logged quantities
''' and flags by position. Add_Item fills a ListView with one row per label in the language chosen
''' by My.Settings.Language, and tags each row with an Item_Info whose ArrItem_Index is the
''' Enum_Item_Index value at the same position. That pairing only works while the label arrays and
''' Enum_Item_Index keep the same length and order. The JianKong groups each name sixteen positions,
''' and 保留 entries hold places so later members keep their values.
''' </summary>
Module Mod_ReadLog

    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until something assigns or ReDims it, and
    ''' indexing it earlier throws NullReferenceException. Each UInt16 element holds 0 to 65535, the
    ''' same sixteen-bit width as the sixteen positions named by each JianKong group below.
    ''' </summary>
    Public AlarmData(,) As UInt16                   '报警数据
    ''' <summary>
    ''' Also declared without bounds, so it is Nothing until assigned. As a module field, one
    ''' instance is shared by every caller in the program.
    ''' </summary>
    Public DisplayData(,) As Double                 '显示数据
    ''' <summary>
    ''' A Const rather than a variable, so it can appear in array bounds and other constant
    ''' expressions. It is a different count from the 241 of HGM7200_JianKong.总数 and from the 29
    ''' display labels.
    ''' </summary>
    Public Const DataCount As Integer = 285         '记录数据数

    ''' <summary>
    ''' New String(28) sets upper bound 28, so the initializer must supply exactly 29 labels or
    ''' compilation fails. Position matters: Add_Item pairs label i with the i-th value of
    ''' Enum_Item_Index, e.g. position 6 市电频率 with 64.
    ''' </summary>
    Public Display_Item_C() As String = New String(28) {"市电UAB", "市电UBC", "市电UCA", _
                                        "市电UA", "市电UB", "市电UC", _
                                        "市电频率", "发电UAB", "发电UBC", _
                                        "发电UCA", "发电UA", "发电UB", _
                                        "发电UC", "发电频率", "A相电流", _
                                        "B相电流", "C相电流", "总有功功率", _
                                        "总无功功率", "总视在功率", "平均功率因数", _
                                        "发动机转速", "电池电压", "充电机电压", _
                                        "温度传感器", "油压传感器", "液位传感器", _
                                        "可编程1传感器", "可编程2传感器"}


    ''' <summary>
    ''' Traditional-character version of Display_Item_C. It must keep the same 29 entries in the
    ''' same order, because Add_Item applies the same Enum_Item_Index lookup to whichever array it
    ''' picks.
    ''' </summary>
    Public Display_Item_TW() As String = New String(28) {"市電UAB", "市電UBC", "市電UCA", _
                                        "市電UA", "市電UB", "市電UC", _
                                        "市電頻率", "發電UAB", "發電UBC", _
                                        "發電UCA", "發電UA", "發電UB", _
                                        "發電UC", "發電頻率", "A相電流", _
                                        "B相電流", "C相電流", "總有功功率", _
                                        "總無功功率", "總視在功率", "平均功率因數", _
                                        "發動機轉速", "電池電壓", "充電機電壓", _
                                        "溫度傳感器", "油壓傳感器", "液位傳感器", _
                                        "可編程1傳感器", "可編程2傳感器"}
    ''' <summary>
    ''' English version, and also the fallback Add_Item uses for any language setting other than the
    ''' two Chinese ones. Position 21 Engine Speed pairs with Enum_Item_Index value 141, and
    ''' position 28 Flexible Sensor 2 pairs with 157.
    ''' </summary>
    Public Display_Item_E() As String = New String(28) {"Mains UAB", "Mains UBC", "Mains UCA", _
                                        "Mains UA", "Mains UB", "Mains UC", _
                                        "Mains Frequency", "Gen UAB", "Gen UBC", _
                                        "Gen UCA", "Gen UA", "Gen UB", _
                                        "Gen UC", "Gen Frequency", "Current A", _
                                        "Current B", "Current C", "Total Active Power", _
                                        "Total Reactive Power", "Total Apparent Power", "Average Power Factor", _
                                        "Engine Speed", "Battery Voltage", "Charger Voltage", _
                                        "Temperature Sensor", "Pressure Sensor", "Fuel Level Sensor", _
                                        "Flexible Sensor 1", "Flexible Sensor 2"}

    ''' <summary>
    ''' Members take 0, 1 and 2 in declaration order. Add_Item tests only 简体中文 and 繁体中文, so 英文 and
    ''' any unlisted value both lead to English labels.
    ''' </summary>
    Enum Language
        简体中文
        英文
        繁体中文
    End Enum

    ''' <summary>
    ''' Numbers logged quantities by position: the first member is 0 and each next member adds 1, so
    ''' 总数 ends at 241, the member count. 保留 members reserve positions so named members keep the
    ''' offsets noted beside them. Inserting or removing any member shifts every later value. These
    ''' are not the Enum_Item_Index values: 市电UAB is 8 here but 55 there.
    ''' </summary>
    Public Enum HGM7200_JianKong

        保留1       '  0 
        保留2       '  1
        保留3       '  2
        保留4       '  3
        保留5       '  4
        保留6       '  5
        保留7       '  6
        保留8       '  7
        市电UAB       '  8
        市电UBC       '  9
        市电UCA       ' 10
        市电UA        ' 11
        市电UB        ' 12
        市电UC        ' 13
        市电UA相位    ' 14
        市电UB相位    ' 15
        市电UC相位    ' 16
        市电频率      ' 17
        市电频率变化率' 18
        市电相位变化值' 19
        保留13       ' 20
        保留14       ' 21
        保留15       ' 22
        保留16       ' 23
        保留17       ' 24
        保留18       ' 25
        保留19       ' 26
        保留20       ' 27
        发电UAB       ' 28
        发电UBC       ' 29
        发电UCA       ' 30
        发电UA        ' 31
        发电UB        ' 32
        发电UC        ' 33
        发电UA相位    ' 34
        发电UB相位    ' 35
        发电UC相位    ' 36
        发电频率      ' 37
        电压差        ' 38
        频率差        ' 39
        相位差        ' 40
        当前发电有功百分比 '41
        目标发电有功百分比 '42
        当前发电无功百分比 '43
        目标发电无功百分比 '44
        ''' <summary>
        ''' GOV and AVR outputs take 45 and 46, right after the four percentage members at 41 to 44,
        ''' and 电流系数 follows at 47.
        ''' </summary>
        GOV输出百分比 '45
        AVR输出百分比 '46
        电流系数       '47
        ''' <summary>
        ''' The current members 48 to 51 are followed by their phase members 52 to 55 in the same A,
        ''' B, C, N order. A phase therefore sits four positions after its current, e.g. A相电流 48 and
        ''' A相电流相位 52.
        ''' </summary>
        A相电流        '48
        B相电流        '49
        C相电流        '50
        N线电流        '51
        A相电流相位    '52
        B相电流相位    '53
        C相电流相位    '54
        N线电流相位    '55
        ''' <summary>
        ''' Each power quantity takes two consecutive positions, 低 first and then 高. A phase active
        ''' power uses 56 and 57, and the total active power closes the block at 62 and 63.
        ''' </summary>
        A相有功功率低  '56
        A相有功功率高  '57
        B相有功功率低  '58
        B相有功功率高  '59
        C相有功功率低  '60
        C相有功功率高  '61
        总有功功率低  '62
        总有功功率高  '63
        ''' <summary>
        ''' The reactive block mirrors the active block eight positions later: A相无功功率低 is 56 + 8 =
        ''' 64.
        ''' </summary>
        A相无功功率低  '64
        A相无功功率高  '65
        B相无功功率低  '66
        B相无功功率高  '67
        C相无功功率低  '68
        C相无功功率高  '69
        总无功功率低  '70
        总无功功率高  '71
        ''' <summary>
        ''' The apparent block repeats the pattern another eight positions on: A相视在功率低 is 64 + 8 =
        ''' 72, and 总视在功率高 ends it at 79.
        ''' </summary>
        A相视在功率低  '72
        A相视在功率高  '73
        B相视在功率低  '74
        B相视在功率高  '75
        C相视在功率低  '76
        C相视在功率高  '77
        总视在功率低  '78
        总视在功率高  '79
        ''' <summary>
        ''' Power factors use one position each, so the three phase values and 平均功率因数 fill 80 to 83
        ''' with no low/high pairs.
        ''' </summary>
        A相功率因数    '80
        B相功率因数    '81
        C相功率因数    '82
        平均功率因数    '83
        负序电流百分比  '84
        零序电流百分比  '85
        负序电流        '86
        市电电流        '87
        保留35 '88
        保留36 '89
        保留37 '90
        保留38 '91
        保留39 '92
        保留40 '93
        发动机转速     '94
        电池电压       '95
        充电机电压     '96
        ''' <summary>
        ''' Positions 97 to 100 follow the engine and battery quantities at 94 to 96. The SD card
        ''' capacities each use a single position, unlike the low/high pairs used for power.
        ''' </summary>
        GSM信号强度     '97
        SD卡状态       '98
        SD卡剩余容量    '99
        SD卡总容量     '100
        传感器1电阻值  '101
        传感器1数值    '102
        传感器2电阻值  '103
        传感器2数值    '104
        传感器3电阻值  '105
        传感器3数值    '106
        传感器4电阻值  '107
        传感器4数值    '108
        传感器5电阻值  '109
        传感器5数值    '110
        传感器6电阻值  '111
        传感器6数值    '112
        传感器7电阻值  '113
        传感器7数值    '114
        冷却液位      '115
        机油温度      '116
        冷却液压力    '117
        燃油压力      '118
        燃油温度      '119
        进气口温度    '120
        排气口温度    '121
        涡轮压力      '122 
        燃油消耗      '123
        累计燃油消耗低位 '124
        累计燃油消耗高位 '125
        保留48 '126
        保留49 '127
        保留50 '128 
        保留51 '129
        保留52 '130
        保留53 '131
        保留54 '132
        当前市电有功百分比 '133
        当前市电无功百分比 '134 
        市电有功功率低位    '135
        市电有功功率高位    '136
        市电无功功率低位    '137
        市电无功功率高位    '138
        市电视在功率低位    '139 
        市电视在功率高位    '140
        市电功率因数        '141
        发电机状态          '142
        发电延时值          '143
        远程开机状态         '144
        远程开机延时值       '145
        ''' <summary>
        ''' The ATS members come in state/delay pairs like 发电机状态/发电延时值 above, with the state at the
        ''' even offset 146 and its delay at 147. The same pattern runs from 142 to 151.
        ''' </summary>
        ATS状态            '146
        ATS转换延时值       '147
        市电状态           '148
        市电延时值          '149
        市电ATS状态        '150
        市电ATS转换延时值    '151
        累计运行小时         '152 
        累计运行分钟         '153
        累计运行秒种         '154
        累计开机次数         '155
        累计电能Kwh低        '156
        累计电能Kwh高        '157
        累计电能Kvarh低位    '158 
        累计电能Kvarh高位    '159
        累计电能KVAh低位     '160
        累计电能KVAh高位     '161
        累计电能NKwh低位     '162
        累计电能NKwh高位     '163
        维护剩余时间小时       '164 
        维护剩余时间分钟       '165
        维护剩余时间秒钟       '166
        多机组总无功功率低位   '167
        多机组总无功功率高位   '168
        传感器公共端电压       '169
        控制器型号         '170
        控制器软件版本     '171
        控制器硬件版本     '172
        发布年           '173
        发布月           '174
        发布日           '175
        保留69 '176
        保留70  '177
        控制器时间年     '178
        控制器时间月    '179
        控制器时间日     '180
        控制器时间星期   '181
        控制器时间时     '182
        控制器时间分     '183
        控制器时间秒     '184
        模块MSCID       '185
        模块优先级       '186
        模块总数        '187
        多机组总有功功率低位 '188
        多机组总有功功率高位 '189
        保留76 '190
        扩展输入口模块1传感器1电阻   '191
        扩展输入口模块1传感器1数值  '192
        扩展输入口模块1传感器2低    '193
        扩展输入口模块1传感器2高    '194
        扩展输入口模块1传感器3低    '195
        扩展输入口模块1传感器3高    '196
        扩展输入口模块1传感器4低    '197
        扩展输入口模块1传感器4高    '198
        扩展输入口模块2传感器1低    '199
        扩展输入口模块2传感器1高    '200 
        扩展输入口模块2传感器2低    '201
        扩展输入口模块2传感器2高     '202
        扩展输入口模块2传感器3低     '203
        扩展输入口模块2传感器3高    '204 
        扩展输入口模块2传感器4低    '205
        扩展输入口模块2传感器4高    '206 
        扩展输入口模块3传感器1低    '207
        扩展输入口模块3传感器1高    '208
        扩展输入口模块3传感器2低    '209
        扩展输入口模块3传感器2高    '210
        扩展输入口模块3传感器3低    '211
        扩展输入口模块3传感器3高     '212
        扩展输入口模块3传感器4低    '213
        维护1倒计时时         '214
        维护1倒计时分         '215
        维护1倒计时秒         '216
        维护2倒计时时         '217
        维护2倒计时分         '218
        维护2倒计时秒         '219
        维护3倒计时时         '220
        维护3倒计时分         '221
        维护3倒计时秒         '222
        用户累计运行小时A     '223
        用户累计运行分钟A     '224
        用户累计运行秒A       '225
        用户累计开机次数A     '226
        用户累计电能A低位      '227
        用户累计电能A高位      '228
        用户累计运行小时B    '229
        用户累计运行分钟B    '230 
        用户累计运行秒B      '231
        用户累计开机次数B    '232
        用户累计电能B低位    '233
        用户累计电能B高位    '234
        保留89 '235
        保留90 '236
        保留91 '237
        保留92 '238
        保留93 '239
        保留94 '240
        总数
    End Enum


    ''' <summary>
    ''' Flag enum numbered from 0 like the others, with 47 named members that put 总数 at 47. Several
    ''' names repeat the first member of a numbered group, e.g. 传感器3开路报警停机 (3 here) begins JianKong4
    ''' and 输入口1停机 (8 here) begins JianKong9. Each enum still keeps its own numbering.
    ''' </summary>
    Public Enum HGM7200_JianKongBitData

        公共报警                            'COMMon_ALARM
        紧急停机报警                        'EMSTOP_ALRM
        保留1                               'R0
        传感器3开路报警停机                 'SEN3_OPEN
        扩展输入模块1传感器1开路停机        'EXT1ANALOG_1STIP
        扩展输入模块2传感器停机           'EXT2ANALOG_1STIP
        扩展输入模块3传感器停机           'EXT3ANALOG_1STIP
        扩展输入模块4传感器停机           'EXT4ANALOG_1STIP
        输入口1停机                       'SHDN_IN1
        扩展输入模块1输入口1报警停机       'EXT_IN_SD1
        ''' <summary>
        ''' GSM failure appears here in four separate positions: shutdown at 10, trip-and-stop at
        ''' 14, trip-without-stop at 18 and warning at 27.
        ''' </summary>
        GSM通信失败报警停机                'GSM_FAIL_SD
        扩展显示模块2通信失败报警停机       'EXTDIS1_FAIL_SD
        过流跳闸停机                      'OPEN_SW_TRP
        扩展输入模块1输入口1跳闸停机        'EXT_IN_SW_TP1
        GSM通信失败跳闸停机               'GSM_FAIL_SW_TP
        扩展显示模块2通信失败跳闸停机      'EXTDIS1_FAIL_SW_TP
        过流跳闸不停机                     'OPEN_SW_TRPA
        扩展输入模块1输入口1跳闸不停机     'EXT_IN_SW_TPA1
        ''' <summary>
        ''' Positions 16 to 19 repeat the 12 to 15 pattern (过流, expansion input, GSM, expansion
        ''' display) in trip-without-stop form. Matching categories are therefore exactly four
        ''' apart.
        ''' </summary>
        GSM通信失败跳闸不停机            'GSM_FAIL_SW_TPA
        扩展显示模块2通信失败跳闸不停机   'EXTDIS1_FAIL_SW_TPA
        发电超速警告                      'GENE_O_SPD
        保留2                              'R1
        传感器3开路警告                    'SEN3_OPEN__W
        扩展输入模块1传感器1开路警告       'EXT1ANALOG1OPENW
        扩展输入模块2传感器警告           'EXT2ANALOG_POW
        扩展输入模块3传感器警告           'EXT3ANALOG_POW
        扩展输入模块4传感器警告           'EXT4ANALOG_POW
        GSM通信失败警告                  'GSM_FAIL_W
        扩展显示模块2通信失败警告     'EXTDIS1_FAIL_W
        输入口1警告                      'COM_INPUT1_W
        扩展输入模块1输入口1警告         'EXT_IN_W1
        禁止报警停机指示                 'ALRMDISABLE_DS
        扩展输出模块9通信失败指示        'EXTOUT9_F_DS 
        输入口1指示                      'IN_INPUT1_DS
        扩展输入模块1输入口1指示        'EXT_IN_DS1
        紧急输入口状态                 'EMCYIN_ST
        扩展输入模块1输入口1状态       ' EXT_IN_ST1
        燃油继电器输出状态             'FUELREL_OUT_ST 
        扩展输出模块1输出口1状态       'EXTOUT1_O1_ST
        扩展输出模块34输出口状态      'EXTOUT3_O1_ST
        扩展输出模块56输出口状态      'EXTOUT5_O1_ST
        扩展输出模块78输出口状态      'EXTOUT7_O1_ST
        扩展输出模块910输出口状态    'EXTOUT9_O1_ST
        市电正常                      'MAINS_DS
        市电异常                   'MAINS_F_S
        输入口1有效                  'INPUT1_EN
        扩展输入模块1输入口1有效     '    EXT_IN_EN1
        总数
    End Enum

    ''' <summary>
    ''' Rebuilds Lvw's rows from scratch, one ListViewItem per label of the selected language. Each
    ''' row shows its label and carries an Item_Info in Tag linking it to its position and its
    ''' Enum_Item_Index value. Lvw must not be Nothing. With 29 labels the rows get ListviewItem_ID
    ''' 0 to 28.
    ''' </summary>
    Public Sub Add_Item(ByVal Lvw As ListView)

        ' Clearing first lets the method be called again, e.g. after a language change, without
        ' doubling the rows. Tag data on the old rows is discarded along with them.
        Lvw.Items.Clear()
        Dim I As Integer
        ' Item_Info is a value type, so each assignment to TmpLvw.Tag below boxes a separate copy.
        ' Reusing this one variable across iterations does not make rows share data.
        Dim lItem As Item_Info
        Dim TmpLvw As ListViewItem
        Dim ColItem As String()
        ' Only the two Chinese settings are tested; every other value falls through to the English
        ' array.
        If My.Settings.Language = ReadLog.Language.简体中文 Then
            ColItem = Display_Item_C
        ElseIf My.Settings.Language = ReadLog.Language.繁体中文 Then
            ColItem = Display_Item_TW
        Else
            ColItem = Display_Item_E
        End If

        I = 0
        ' Enum.GetValues returns values sorted by magnitude, not by declaration. Because
        ' Enum_Item_Index is declared in ascending order (55 to 157), both orders agree, so
        ' ItemsIndex(I) belongs to the I-th label. The cast to Integer() works because the enum's
        ' underlying type is Integer. A label array longer than 29 entries would make
        ' ItemsIndex(I) throw IndexOutOfRangeException.
        Dim ItemsIndex() As Integer = CType([Enum].GetValues(GetType(Enum_Item_Index)), Integer())
        For Each Item As String In ColItem
            TmpLvw = New ListViewItem(Item)
            ' Assigning an Integer to a Byte field is a narrowing conversion. With 29 rows it
            ' stays within 0 to 255, but a value past 255 would throw OverflowException.
            lItem.ListviewItem_ID = I
            ' Example: I = 14 gives the label A相电流 or Current A, and ItemsIndex(14) = 95, which
            ' fits the UShort field.
            lItem.ArrItem_Index = ItemsIndex(I)
            ' Set on every pass, so no row inherits a Series_ID left in the reused lItem.
            lItem.Series_ID = -1
            ' Boxing copies lItem at this point, so later changes to lItem do not reach this row.
            ' Reading the Tag back requires a cast to Item_Info.
            TmpLvw.Tag = lItem
            Lvw.Items.Add(TmpLvw)

            ' Incremented after the Add so the next label lines up with the next enum value.
            I += 1
        Next
    End Sub

    ''' <summary>
    ''' The values are not contiguous, with gaps such as 60 to 64 and 84 to 95. Add_Item reads them
    ''' in ascending order, so any new member must keep ascending order and sit at the same position
    ''' as its label in all three Display_Item arrays. There are 29 members, one per label.
    ''' </summary>
    Public Enum Enum_Item_Index
        市电UAB = 55
        市电UBC = 56
        市电UCA = 57
        市电UA = 58
        市电UB = 59
        市电UC = 60
        市电频率 = 64
        发电UAB = 75
        发电UBC = 76
        发电UCA = 77
        发电UA = 78
        发电UB = 79
        发电UC = 80
        发电频率 = 84
        ''' <summary>
        ''' The three phase currents are adjacent values 95, 96 and 97, matching labels 14 to 16.
        ''' </summary>
        A相电流 = 95
        B相电流 = 96
        C相电流 = 97
        总有功功率 = 109
        总无功功率 = 117
        总视在功率 = 125
        平均功率因数 = 130
        发动机转速 = 141
        电池电压 = 142
        充电机电压 = 143
        温度传感器 = 149
        油压传感器 = 151
        液位传感器 = 153
        可编程1传感器 = 155
        可编程2传感器 = 157
    End Enum

    ''' <summary>
    ''' The row payload Add_Item stores in each ListViewItem.Tag. Fields declared with Dim inside a
    ''' Structure are Public.
    ''' </summary>
    Public Structure Item_Info
        ''' <summary>
        ''' Byte limits row numbers to 0 to 255.
        ''' </summary>
        Dim ListviewItem_ID As Byte
        ''' <summary>
        ''' Holds an Enum_Item_Index value. UShort covers 0 to 65535, and the largest current value
        ''' is 157.
        ''' </summary>
        Dim ArrItem_Index As UShort
        ''' <summary>
        ''' SByte covers −128 to 127, and Add_Item sets −1 on every row it creates.
        ''' </summary>
        Dim Series_ID As SByte
    End Structure

    ''' <summary>
    ''' Sixteen positions, 0 to 15, so 总数 is 16, and every JianKong group has this same
    ''' sixteen-member shape. Common alarm types take 0 to 5 and mode states take 8 to 11, with 保留
    ''' filling 6, 7 and 12 to 15.
    ''' </summary>
    Public Enum JianKong1
        公共报警                 ' COMMon_ALARM
        公共停机报警             ' COMMon_SDALRM
        公共警告报警                ' COMMon_WRNNALRM
        公共跳闸停机报警              ' COMMon_SWTSDALRM
        公共跳闸不停机        ' COMMon_ALARMSWTPNSDALRM
        公共跳闸停机报警和公共停机报警  '  COMMon_SWTSDWRNNALRM
        保留1               ' NO_Name
        保留2              '   NO_Name
        系统在手动试机模式  '  SYS_STRTMANUAL_ST
        系统在自动模式          ' SYS_AUTO_ST
        系统在手动模式            ' SYS_MANUAL_ST
        系统在停机模式               ' SYS_STOP_ST
        保留3               ' NO_Name
        保留4                    ' NO_Name
        保留5                    ' NO_Name
        保留6                    ' NO_Name
        总数
    End Enum

    ''' <summary>
    ''' Four expansion input modules times four inputs, so value = (module − 1) × 4 + (input − 1).
    ''' For example, 扩展输入模块3输入口2报警停机 = 2 × 4 + 1 = 9.
    ''' </summary>
    Public Enum JianKong10
        扩展输入模块1输入口1报警停机      '  EXT_IN1_SD1
        扩展输入模块1输入口2报警停机      '  EXT_IN1_SD2
        扩展输入模块1输入口3报警停机      '  EXT_IN1_SD3
        扩展输入模块1输入口4报警停机      '  EXT_IN1_SD4
        扩展输入模块2输入口1报警停机       ' EXT_IN2_SD1
        扩展输入模块2输入口2报警停机       ' EXT_IN2_SD2
        扩展输入模块2输入口3报警停机     '   EXT_IN2_SD3
        扩展输入模块2输入口4报警停机      '  EXT_IN2_SD4
        扩展输入模块3输入口1报警停机       ' EXT_IN3_SD1
        扩展输入模块3输入口2报警停机     '   EXT_IN3_SD2
        扩展输入模块3输入口3报警停机     '   EXT_IN3_SD3
        扩展输入模块3输入口4报警停机      '  EXT_IN3_SD4
        扩展输入模块4输入口1报警停机     '   EXT_IN4_SD1
        扩展输入模块4输入口2报警停机       ' EXT_IN4_SD2
        扩展输入模块4输入口3报警停机      '  EXT_IN4_SD3
        扩展输入模块4输入口4报警停机       ' EXT_IN4_SD4
        总数
    End Enum

    ''' <summary>
    ''' Same module-by-input layout as JianKong10, in trip-and-stop form: 扩展输入模块4输入口4跳闸停机 = 3 × 4 +
    ''' 3 = 15.
    ''' </summary>
    Public Enum JianKong14
        扩展输入模块1输入口1跳闸停机   '      EXT_IN_SW_TP1
        扩展输入模块1输入口2跳闸停机    '     EXT_IN_SW_TP2
        扩展输入模块1输入口3跳闸停机    '     EXT_IN_SW_TP3
        扩展输入模块1输入口4跳闸停机    '     EXT_IN_SW_TP4
        扩展输入模块2输入口1跳闸停机     '    EXT_INN2_SW_TP1
        扩展输入模块2输入口2跳闸停机     '    EXT_INN2_SW_TP2
        扩展输入模块2输入口3跳闸停机     '     EXT_IN2_SW_TP3
        扩展输入模块2输入口4跳闸停机     '     EXT_IN2_SW_TP4
        扩展输入模块3输入口1跳闸停机     '     EXT_IN3_SW_TP1
        扩展输入模块3输入口2跳闸停机     '     EXT_IN3_SW_TP2
        扩展输入模块3输入口3跳闸停机     '     EXT_IN3_SW_TP3
        扩展输入模块3输入口4跳闸停机      '    EXT_IN3_SW_TP4
        扩展输入模块4输入口1跳闸停机    '      EXT_IN4_SW_TP1
        扩展输入模块4输入口2跳闸停机    '      EXT_IN4_SW_TP2
        扩展输入模块4输入口3跳闸停机     '     EXT_IN4_SW_TP3
        扩展输入模块4输入口4跳闸停机     '     EXT_IN4_SW_TP4
        总数
    End Enum

    ''' <summary>
    ''' Not a regular run: 维护2时间到 and 维护3时间到 sit at 4 and 5, between expansion input modules 1 to 3
    ''' and expansion output modules 2 to 10. Output module n is therefore at n + 4 (module 2 at 6,
    ''' module 10 at 14).
    ''' </summary>
    Public Enum JianKong15
        ''' <summary>
        ''' GSM failure is 0 here but 14 in HGM7200_JianKongBitData. A value only has meaning within
        ''' its own enum.
        ''' </summary>
        GSM通信失败跳闸停机           'GSM_FAIL_SW_TP
        扩展输入模块1通信失败跳闸停机  ' EXTDAN1_FAIL_SW_TP
        扩展输入模块2通信失败跳闸停机   ' EXTDAN2_FAIL_SW_TP
        扩展输入模块3通信失败跳闸停机   ' EXTDAN3_FAIL_SW_TP
        维护2时间到                   ' MAINTE2_COM
        维护3时间到                   ' MAINTE3_COM
        扩展输出模块2通信失败跳闸停机  '   EXTOUT2_FAIL_SW_TP
        扩展输出模块3通信失败跳闸停机   '   EXTOUT3_FAIL_SW_TP
        扩展输出模块4通信失败跳闸停机   ' EXTOUT4_FAIL_SW_TP
        扩展输出模块5通信失败跳闸停机   ' EXTOUT5_FAIL_SW_TP
        扩展输出模块6通信失败跳闸停机  '    EXTOUT6_FAIL_SW_TP
        扩展输出模块7通信失败跳闸停机   '   EXTOUT7_FAIL_SW_TP
        扩展输出模块8通信失败跳闸停机   '   EXTOUT8_FAIL_SW_TP
        扩展输出模块9通信失败跳闸停机    '  EXTOUT9_FAIL_SW_TP
        扩展输出模块10通信失败跳闸停机   ' EXTOUT10_FAIL_SW_TP
        扩展显示模块1通信失败跳闸停机   '  EXTDIS_FALS_SW_TP
        总数
    End Enum

    ''' <summary>
    ''' Four fixed causes take 0 to 3, then inputs 1 to 12 take 4 to 15, so 输入口n跳闸不停机 = n + 3.
    ''' </summary>
    Public Enum JianKong17
        过流跳闸不停机      '     OVER_CURT_TPA
        维护时间到跳闸不停机  '     MAINTE_SDWRNNING_TPA
        逆功率跳闸不停机        '   REVRSEPOWER_SDWRNNING_TPA
        过功率跳闸不停机      '     OVERLOAD_TPA
        输入口1跳闸不停机     '     IN_INPUT1_SDWRNNING_TPA
        输入口2跳闸不停机     '     IN_INPUT2_SDWRNNING_TPA
        输入口3跳闸不停机     '     IN_INPUT3_SDWRNNING_TPA
        输入口4跳闸不停机      '    IN_INPUT4_SDWRNNING_TPA
        输入口5跳闸不停机      '    IN_INPUT5_SDWRNNING_TPA
        输入口6跳闸不停机      '    IN_INPUT6_SDWRNNING_TPA
        输入口7跳闸不停机     '     IN_INPUT7_SDWRNNING_TPA
        输入口8跳闸不停机     '     IN_INPUT8_SDWRNNING_TPA
        输入口9跳闸不停机     '     IN_INPUT9_SDWRNNING_TPA
        输入口10跳闸不停机     '    IN_INPUT10_SDWRNNING_TPA
        输入口11跳闸不停机      '   IN_INPUT11_SDWRNNING_TPA
        输入口12跳闸不停机      '   IN_INPUT12_SDWRNNING_TPA
        总数
    End Enum

    ''' <summary>
    ''' The module-by-input layout again, (module − 1) × 4 + (input − 1), in trip-without-stop form.
    ''' For example, module 2 input 3 is 6.
    ''' </summary>
    Public Enum JianKong18
        扩展输入模块1输入口1跳闸不停机  ' EXT_IN1_SW_TPA1
        扩展输入模块1输入口2跳闸不停机  ' EXT_IN1_SW_TPA2
        扩展输入模块1输入口3跳闸不停机   '   EXT_IN1_SW_TPA3
        扩展输入模块1输入口4跳闸不停机    '   EXT_IN1_SW_TPA4
        扩展输入模块2输入口1跳闸不停机 '    EXT_IN2_SW_TPA1
        扩展输入模块2输入口2跳闸不停机   '    EXT_IN2_SW_TPA2
        扩展输入模块2输入口3跳闸不停机   '    EXT_IN2_SW_TPA3
        扩展输入模块2输入口4跳闸不停机   '      EXT_IN2_SW_TPA4
        扩展输入模块3输入口1跳闸不停机    '   EXT_IN3_SW_TPA1
        扩展输入模块3输入口2跳闸不停机   '    EXT_IN3_SW_TPA2
        扩展输入模块3输入口3跳闸不停机    '   EXT_IN3_SW_TPA3
        扩展输入模块3输入口4跳闸不停机    '   EXT_IN3_SW_TPA4
        扩展输入模块4输入口1跳闸不停机    '   EXT_IN4_SW_TPA1
        扩展输入模块4输入口2跳闸不停机   '    EXT_IN4_SW_TPA2
        扩展输入模块4输入口3跳闸不停机  '     EXT_IN4_SW_TPA3
        扩展输入模块4输入口4跳闸不停机    '   EXT_IN4_SW_TPA4
        总数
    End Enum

    ''' <summary>
    ''' Sixteen distinct shutdown causes with no 保留 filler, so 总数 is 16.
    ''' </summary>
    Public Enum JianKong2
        紧急停机报警              ' EMRSTP_ALARM
        超速报警停机              'GENE_O_SPD_SDALRM
        欠速停机                'GENE_U_SPD_SD
        速度信号丢失报警         ' SPEED_LOSE_SDALRM
        发电过频报警停机       'GENE_O_FREQ_SDALRM
        发电欠频停机             'GENE_U_FREQ_SD
        发电过压停机             'GENE_O_VOLT_SD
        发电欠压停机            'GENE_U_VOLT_SD
        起动失败报警             'START_FAIL_SD
        发电过流停机           'GENE_CURT_SD
        维护时间到报警停机      'MAINTE_SDALRM
        ''' <summary>
        ''' ECU报警停机 is 11, between the maintenance member at 10 and reverse power at 12. Moving it
        ''' would change the number for every member after it.
        ''' </summary>
        ECU报警停机            'ECU_ALARM_SDALRM
        逆功率报警停机         'REVRSEPOWER_SDALRM
        过功率报警停机         'OVERLOAD_SDALRM
        温度高输入报警停机  '  COM_INPUT1_SD
        油压低输入报警停机   ' COM_INPUT2_SD
        总数
    End Enum

    ''' <summary>
    ''' Six 保留 entries at 3 to 8 keep the switch-failure and later members at 9 to 15.
    ''' </summary>
    Public Enum JianKong20
        扩展显示模块2通信失败跳闸不停机   ' EXTDIS2_FAIL_SDWRNNING_TPA
        扩展显示模块3通信失败跳闸不停机   ' EXTDIS3_FAIL_SDWRNNING_TPA
        扩展显示模块4通信失败跳闸不停机   ' EXTDIS4_FAIL_SDWRNNING_TPA
        保留1               ' R0           
        保留2           '    R1            
        保留3           '    R2            
        保留4          '     R3            
        保留5          '     R4            
        保留6          '     R5             
        市电开关失败               ' MAINS_SWITCH_FAIL_SDWRNNING_TPA
        发电开关失败              ' GENE_SWITCH_FAIL_SDWRNNING_TPA
        ''' <summary>
        ''' Members 11 to 15 each have a warning counterpart in JianKong22 or JianKong29 at a
        ''' different position, e.g. MSC模块少警告 is 10 in JianKong29.
        ''' </summary>
        MSC模块少跳闸不停机   ' MSC_MODULE_LACK_SDWRNNING_TPA
        失磁故障跳闸不停机  '  LOSEMAG_SDWRNNING_TPA
        接地故障跳闸不停机  '  EARTH_SDWRNNING_TPA
        电流不平衡跳闸不停机  '  CUR_UNBALANCE_SDWRNNING_TPA
        同步失败跳闸不停机  '  SYNCHFAIL_SDWRNNING_TPA
        总数
    End Enum

    ''' <summary>
    ''' Sixteen warning members with no 保留 filler. Many of them have shutdown counterparts in
    ''' JianKong2.
    ''' </summary>
    Public Enum JianKong21
        发电超速警告              ' GENE_O_SPD_WRNN
        发电欠速警告             ' GENE_U_SPD_WRNN
        速度信号丢失警告         ' SPEED_LOSE_WRNN
        发电过频警告             ' GENE_O_FREQ_WRNN
        发电欠频警告             ' GENE_U_FREQ_WRNN
        发电过压警告             ' GENE_O_VOLT_WRNN
        发电欠压警告             ' GENE_U_VOLT_WRNN
        发电过流                  'GENE_CURT_WRNN
        停机失败警告            ' STOP_FAIL_WRNN
        充电失败警告          ' CHARG_FAIL_WRNN
        电池过压警告         ' BATTERY_O_VOLT_WRNN
        电池欠压警告         ' BATTERY_U_VOLT_WRNN
        维护时间到警告        'MAINTE_WRNNING
        逆功率警告            'REVRSEPOWER_WRNN
        过功率警告             'OVERLOAD_WRNN
        ''' <summary>
        ''' ECU警告 takes the last position, 15.
        ''' </summary>
        ECU警告               'ECU_ALARM_WRNN
        总数
    End Enum

    ''' <summary>
    ''' Sensor entries use blocks of four: open, high, low, then a 保留 filler. Sensor 1 occupies 8 to
    ''' 11 and sensor 2 occupies 12 to 15.
    ''' </summary>
    Public Enum JianKong22
        发电缺相警告         '  PHAAB1UAB_BCC1_CA_MIS_WRN
        发电逆相序警告    ' PHAAB2UAB_BCC2_CA_MIS_WRN
        同步失败警告      '   SYNCH_FAIL_WRN
        电流不平衡警告        ' CUR_UNBALANCE_WRN
        接地故障警告          ' EARTH_WRN
        失磁故障警告          ' LOSEMAG_WRN
        市电开关失败警告     '  MAINS_SWITCH_FAIL_WRN
        开关转换失败警告        '  SWITCH_CHANGOVER_FAIL_WRN
        传感器1开路警告     '  SEN1_OPEN_WRN
        传感器1高警告         ' SEN1_HI_WRN
        传感器1低警告         ' SEN1_LO_WRN
        保留7                      ' NO_NAME                
        传感器2开路警告      '  SEN2_OPEN_WRN
        传感器2高警告         ' SEN2_HI_WRN
        传感器2低警告          ' SEN2_LO_WRN
        保留8                      'NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Four-slot sensor blocks for sensors 3 to 6, where the block for sensor s starts at (s − 3) ×
    ''' 4. For example, sensor 5 opens at 8.
    ''' </summary>
    Public Enum JianKong23
        传感器3开路警告   '        SEN3_OPEN_WRN 
        传感器3高警告     '        SEN3_HI_WRN 
        传感器3低警告     '        SEN3_LO_WRN 
        保留1             '        NO_NAME 
        传感器4开路警告    '       SEN4_OPEN_WRN 
        传感器4高警告    '        SEN4_HI_WRN 
        传感器4低警告        '    SEN4_LO_WRN 
        保留2                    '  NO_NAME
        传感器5开路警告     '      SEN5_OPEN_WRN 
        传感器5高警告     '        SEN5_HI_WRN 
        传感器5低警告   '          SEN5_LO_WRN
        保留3                   '   NO_NAME 
        传感器6开路警告  '         SEN6_OPEN_WRN 
        传感器6高警告      '       SEN4_HI_WRN 
        传感器6低警告     '        SEN6_LO_WRN 
        保留4                    '  NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Expansion input module 1 in the same four-slot blocks, where sensor k starts at (k − 1) × 4.
    ''' For example, 扩展输入模块1传感器3高警告 is 9.
    ''' </summary>
    Public Enum JianKong24
        扩展输入模块1传感器1开路警告   ' EXT_IN1_SEN1_OPEN_WRN 
        扩展输入模块1传感器1高警告  ' EXT_IN1_SEN1_HI_WRN 
        扩展输入模块1传感器1低警告  ' EXT_IN1_SEN1_LO_WRN
        保留1                             'NO_NAME
        扩展输入模块1传感器2开路警告  'EXT_IN1_SEN2_OPEN_WRN
        扩展输入模块1传感器2高警告     'EXT_IN1_SEN2_HI_WRN 
        扩展输入模块1传感器2低警告         'EXT_IN1_SEN2_LO_WRN 
        保留2
        扩展输入模块1传感器3开路警告    ' EXT_IN1_SEN3_OPEN_WRN 
        扩展输入模块1传感器3高警告       'EXT_IN1_SEN3_HI_WRN 
        扩展输入模块1传感器3低警告       'EXT_IN1_SEN3_LO_WRN 
        保留3                                ' NO_NAME
        扩展输入模块1传感器4开路警告    'EXT_IN1_SEN4_OPEN_WRN 
        扩展输入模块1传感器4高警告    'EXT_IN1_SEN4_HI_WRN 
        扩展输入模块1传感器4低警告      'EXT_IN1_SEN4_LO_WRN 
        保留4                          '      NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Module 2 copy of JianKong24, with identical positions for each sensor slot.
    ''' </summary>
    Public Enum JianKong25
        扩展输入模块2传感器1开路警告    ' EXT_IN2_SEN1_OPEN_WRN 
        扩展输入模块2传感器1高警告     'EXT_IN2_SEN1_HI_WRN 
        扩展输入模块2传感器1低警告    ' EXT_IN2_SEN1_LO_WRN 
        保留1                          '    NO_NAME
        扩展输入模块2传感器2开路警告   ' EXT_IN2_SEN2_OPEN_WRN 
        扩展输入模块2传感器2高警告     'EXT_IN2_SEN2_HI_WRN 
        扩展输入模块2传感器2低警告    '  EXT_IN2_SEN2_LO_WRN 
        保留2                        '    NO_NAME
        扩展输入模块2传感器3开路警告    ' EXT_IN2_SEN3_OPEN_WRN 
        扩展输入模块2传感器3高警告   '   EXT_IN2_SEN3_HI_WRN 
        扩展输入模块2传感器3低警告     'EXT_IN2_SEN3_LO_WRN 
        保留3                           '   NO_NAME
        扩展输入模块2传感器4开路警告   ' EXT_IN2_SEN4_OPEN_WRN 
        扩展输入模块2传感器4高警告      'EXT_IN2_SEN4_HI_WRN 
        扩展输入模块2传感器4低警告       'EXT_IN2_SEN4_LO_WRN 
        保留4                          '     NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Module 3 copy of JianKong24, with the same positions.
    ''' </summary>
    Public Enum JianKong26
        扩展输入模块3传感器1开路警告     'EXT_IN3_SEN1_OPEN_WRN 
        扩展输入模块3传感器1高警告       ' EXT_IN3_SEN1_HI_WRN 
        扩展输入模块3传感器1低警告     ' EXT_IN3_SEN1_LO_WRN 
        保留1                               '  NO_NAME
        扩展输入模块3传感器2开路警告   ' EXT_IN3_SEN2_OPEN_WRN 
        扩展输入模块3传感器2高警告   '   EXT_IN3_SEN2_HI_WRN 
        扩展输入模块3传感器2低警告    '  EXT_IN3_SEN2_LO_WRN 
        保留2                          '    NO_NAME
        扩展输入模块3传感器3开路警告   ' EXT_IN3_SEN3_OPEN_WRN 
        扩展输入模块3传感器3高警告 '   EXT_IN3_SEN3_HI_WRN 
        扩展输入模块3传感器3低警告  '  EXT_IN3_SEN3_LO_WRN 
        保留3                           '      NO_NAME
        扩展输入模块3传感器4开路警告  '  EXT_IN3_SEN4_OPEN_WRN 
        扩展输入模块3传感器4高警告     'EXT_IN3_SEN4_HI_WRN 
        扩展输入模块3传感器4低警告     'EXT_IN3_SEN4_LO_WRN 
        保留4                  '  NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Module 4 copy of JianKong24, with the same positions.
    ''' </summary>
    Public Enum JianKong27
        扩展输入模块4传感器1开路警告   ' EXT_IN4_SEN1_OPEN_WRN 
        扩展输入模块4传感器1高警告  '   EXT_IN4_SEN1_HI_WRN 
        扩展输入模块4传感器1低警告  '  EXT_IN4_SEN1_LO_WRN 
        保留1                      '      NO_NAME
        扩展输入模块4传感器2开路警告  ' EXT_IN4_SEN2_OPEN_WRN 
        扩展输入模块4传感器2高警告     'EXT_IN4_SEN2_HI_WRN 
        扩展输入模块4传感器2低警告   '  EXT_IN4_SEN2_LO_WRN 
        保留2                      '     NO_NAME
        扩展输入模块4传感器3开路警告  ' EXT_IN4_SEN3_OPEN_WRN 
        扩展输入模块4传感器3高警告   '  EXT_IN4_SEN3_HI_WRN 
        扩展输入模块4传感器3低警告 '    EXT_IN4_SEN3_LO_WRN 
        保留3                   '    NO_NAME
        扩展输入模块4传感器4开路警告  ' EXT_IN4_SEN4_OPEN_WRN 
        扩展输入模块4传感器4高警告    ' EXT_IN4_SEN4_HI_WRN 
        扩展输入模块4传感器4低警告   '  EXT_IN4_SEN4_LO_WRN 
        保留4             '        NO_NAME
        总数
    End Enum
    ''' <summary>
    ''' GSM takes 0 and input modules 1 to 4 take 1 to 4. Output modules 1 to 10 take 5 to 14
    ''' (output n at n + 4), and display module 1 takes 15. The blank line before 总数 does not change
    ''' its value of 16.
    ''' </summary>
    Public Enum JianKong28
        GSM通信失败警告       ' GSM_FAIL_WRN()
        扩展输入模块1通信失败警告  ' EXTDAN1_FAIL_WRN
        扩展输入模块2通信失败警告  ' EXTDAN2_FAIL_WRN
        扩展输入模块3通信失败警告  ' EXTDAN3_FAIL_WRN
        扩展输入模块4通信失败警告  ' EXTDAN4_FAIL_WRN
        扩展输出模块1通信失败警告  ' EXTOUT1_FAIL_WRN
        扩展输出模块2通信失败警告   ' EXTOUT2_FAIL_WRN
        扩展输出模块3通信失败警告   ' EXTOUT3_FAIL_WRN
        扩展输出模块4通信失败警告   ' EXTOUT4_FAIL_WRN
        扩展输出模块5通信失败警告   ' EXTOUT5_FAIL_WRN
        扩展输出模块6通信失败警告   ' EXTOUT6_FAIL_WRN
        扩展输出模块7通信失败警告  '  EXTOUT7_FAIL_WRN
        扩展输出模块8通信失败警告   ' EXTOUT8_FAIL_WRN
        扩展输出模块9通信失败警告   '  EXTOUT9_FAIL_WRN
        扩展输出模块10通信失败警告   ' EXTOUT10_FAIL_WRN
        扩展显示模块1通信失败警告    ' EXTDIS1_FAIL_WRN

        总数
    End Enum

    ''' <summary>
    ''' Display modules 2 to 4 at 0 to 2 continue the list from JianKong28, and 维护1 to 3时间到 take 12
    ''' to 14.
    ''' </summary>
    Public Enum JianKong29
        扩展显示模块2通信失败警告 '     EXTDIS2_FAIL_WRN()
        扩展显示模块3通信失败警告     ' EXTDIS3_FAIL_WRN()
        扩展显示模块4通信失败警告     ' EXTDIS4_FAIL_WRN()
        市电过频警告                    'MAINS_O_FREQ_WRN()
        市电欠频警告        '            MAINS_U_FREQ_WRN()
        市电过压警告                  '  MAINS_O_VOLT_WRN(
        市电欠压警告            '        MAINS_U_VOLT_WRN(
        市电频率变化警告      '          MAINS_FREQCHA_WRN(
        市电矢量漂移警告       '         MAINS_VECSHIFT_WRN()
        频率误差大警告         '         FERQ_ERROR_WRN()
        ''' <summary>
        ''' MSC模块少警告 is 10, followed by a 保留 at 11.
        ''' </summary>
        MSC模块少警告         '         MSC_MODULE_LACK_WRN()
        保留1                              ' NO_NAME()
        维护1时间到                     '  MAINTE1_COM
        维护2时间到                    '  MAINTE2_COM
        维护3时间到                   '   MAINTE3_COM
        保留2                        '     NO_NAME()
        总数
    End Enum

    ''' <summary>
    ''' Uses the same sensor-block layout at 8 to 15 (open, high, low, 保留) as JianKong22, but in
    ''' shutdown form.
    ''' </summary>
    Public Enum JianKong3
        ''' <summary>
        ''' ECU communication failure is 0 here, and the named non-sensor members end at 7.
        ''' </summary>
        ECU通信失败报警停机              'ECU_COMM_FAIL_SDALRM()
        MSCID错误报警停机   '        MSCID_ERR_SDALRM()
        电压总线错误报警停机     '      VOLTBUS_ERR_SDALRM()
        发电相序错误报警停机       '    GENEA_PHASEMIS_SDALRM()
        电压总线相序错误停机       '    VBSA_PHASEMIS_SD()
        电流不平衡报警停机     '      CUR_UNBAL_SDALRM()
        接地故障报警停机     '        EARTH_SDALRM()
        失磁故障报警停机       '      LOSEMAG_SDALRM()
        传感器1开路报警停机      '     SEN1_OPEN_SDALRM()
        传感器1高报警停机       '      SEN1_HI_SDALRM()
        传感器1低报警停机       '      SEN1_LO_SDALRM()
        保留9                          '  NO_NAME()
        传感器2开路报警停机     '      SEN2_OPEN_SDALRM()
        传感器2高报警停机    '         SEN2_HI_SDALRM()
        传感器2低报警停机   '          SEN2_LO_SDALRM()
        保留10                          ' NO_NAME()
        总数
    End Enum
    ''' <summary>
    ''' Inputs 1 to 12 map directly to 0 to 11 (input n is n − 1), with four 保留 at 12 to 15.
    ''' </summary>
    Public Enum JianKong30
        输入口1警告  '                COM_INPUT1_WRN()
        输入口2警告  '                COM_INPUT2_WRN()
        输入口3警告   '               COM_INPUT3_WRN()
        输入口4警告   '               COM_INPUT4_WRN()
        输入口5警告    '              COM_INPUT5_WRN()
        输入口6警告     '             COM_INPUT6_WRN()
        输入口7警告     '             COM_INPUT7_WRN()
        输入口8警告    '              COM_INPUT8_WRN()
        输入口9警告   '               COM_INPUT9_WRN()
        输入口10警告   '              COM_INPUT10_WRN()
        输入口11警告   '              COM_INPUT11_WRN()
        输入口12警告   '              COM_INPUT12_WRN()
        保留1                  '      NO_NAME()
        保留2                 '       NO_NAME()
        保留3                  '      NO_NAME()
        保留4                  '      NO_NAME()

        总数
    End Enum

    ''' <summary>
    ''' Module-by-input layout in warning form: value = (module − 1) × 4 + (input − 1), so module 4
    ''' input 1 is 12.
    ''' </summary>
    Public Enum JianKong31
        扩展输入模块1输入口1警告    ' EXT_IN1_W1
        扩展输入模块1输入口2警告     'EXT_IN1_W2
        扩展输入模块1输入口3警告     '  EXT_IN1_W3
        扩展输入模块1输入口4警告     '  EXT_IN1_W4
        扩展输入模块2输入口1警告      ' EXT_IN2_W1
        扩展输入模块2输入口2警告      ' EXT_IN2_W2
        扩展输入模块2输入口3警告      ' EXT_IN2_W3
        扩展输入模块2输入口4警告     '  EXT_IN2_W4
        扩展输入模块3输入口1警告     '  EXT_IN3_W1
        扩展输入模块3输入口2警告      ' EXT_IN3_W2
        扩展输入模块3输入口3警告   '    EXT_IN3_W3
        扩展输入模块3输入口4警告      ' EXT_IN3_W4
        扩展输入模块4输入口1警告    '   EXT_IN4_W1
        扩展输入模块4输入口2警告      ' EXT_IN4_W2
        扩展输入模块4输入口3警告    '   EXT_IN4_W3
        扩展输入模块4输入口4警告    '   EXT_IN4_W4
        总数
    End Enum

    ''' <summary>
    ''' Maintenance takes 0 to 2, GSM takes 3, input modules 1 to 4 take 4 to 7, and output modules
    ''' 1 to 8 take 8 to 15. Output modules 9 and 10 continue in JianKong33.
    ''' </summary>
    Public Enum JianKong32
        维护1时间到            ' MAINTE1_COM
        维护2时间到            ' MAINTE2_COM
        维护3时间到            ' MAINTE3_COM
        GSM通信失败指示     '  GSM_FAIL
        扩展输入模块1通信失败指示   ' EXTDAN1_FAIL
        扩展输入模块2通信失败指示       ' EXTDAN2_FAIL
        扩展输入模块3通信失败指示     '  EXTDAN3_FAIL
        扩展输入模块4通信失败指示   '    EXTDAN4_FAIL
        扩展输出模块1通信失败指示     '  EXTOUT1_FAIL
        扩展输出模块2通信失败指示    '   EXTOUT2_FAIL
        扩展输出模块3通信失败指示   '    EXTOUT3_FAIL
        扩展输出模块4通信失败指示     '  EXTOUT4_FAIL
        扩展输出模块5通信失败指示    '   EXTOUT5_FAIL
        扩展输出模块6通信失败指示    '   EXTOUT6_FAIL
        扩展输出模块7通信失败指示     '  EXTOUT7_FAIL
        扩展输出模块8通信失败指示    '   EXTOUT8_FAIL
        总数
    End Enum

    ''' <summary>
    ''' Output modules 9 and 10 take 0 and 1, and display modules 1 to 4 take 2 to 5, continuing
    ''' JianKong32's list. Positions 6 to 15 hold mode, configuration and indication members.
    ''' </summary>
    Public Enum JianKong33
        扩展输出模块9通信失败指示      '  EXTOUT9_FAIL
        扩展输出模块10通信失败指示     ' EXTOUT10_FAIL
        扩展显示模块1通信失败指示     '  EXTDIS1_FAIL
        扩展显示模块2通信失败指示       ' EXTDIS2_FAIL
        扩展显示模块3通信失败指示     '  EXTDIS3_FAIL
        扩展显示模块4通信失败     '      EXTDIS4_FAIL
        自动模式输入          '          AUTO_MODEIN
        自动模式失效      '              AUTO_MODEINVD
        GSM禁止开机    '                 GSM_PWCTLOUT
        功率管理模式  '                  POWER_MAN_MODE
        选择性配置1 '                   OPT_CONFIG1
        选择性配置2 '                   OPT_CONFIG2
        选择性配置3 '                   OPT_CONFIG3
        过流指示       '                OVERLOAD_I
        逆功率指示     '                REVRSEPOWER_I
        过功率指示      '               OVERLOAD_I
        总数
    End Enum

    ''' <summary>
    ''' Inputs 1 to 12 take 0 to 11, 保留1 takes 12, and three fault indications take 13 to 15.
    ''' </summary>
    Public Enum JianKong34
        输入口1指示    '             IN_INPUT1_DS
        输入口2指示    '             IN_INPUT2_DS
        输入口3指示       '          IN_INPUT3_DS
        输入口4指示       '          IN_INPUT4_DS
        输入口5指示       '          IN_INPUT5_DS
        输入口6指示      '           IN_INPUT6_DS
        输入口7指示    '             IN_INPUT7_DS
        输入口8指示    '             IN_INPUT8_DS
        输入口9指示      '           IN_INPUT9_DS
        输入口10指示    '            IN_INPUT10_DS
        输入口11指示    '            IN_INPUT11_DS
        输入口12指示    '            IN_INPUT12_DS
        保留1                  '     NO_NAME
        失磁故障        '           LOSEMAG_DS
        接地故障     '                 EARTH_DS
        电流不平衡    '               CUR_UNBALANCE_DS
        总数
    End Enum

    ''' <summary>
    ''' Module-by-input layout in indication form: (module − 1) × 4 + (input − 1), so module 2 input
    ''' 4 is 7.
    ''' </summary>
    Public Enum JianKong35
        扩展输入模块1输入口1指示     '  EXT_IN1_DS1
        扩展输入模块1输入口2指示     '  EXT_IN1_DS2
        扩展输入模块1输入口3指示       ' EXT_IN1_DS3
        扩展输入模块1输入口4指示      ' EXT_IN1_DS4
        扩展输入模块2输入口1指示     '   EXT_IN2_DS1
        扩展输入模块2输入口2指示     '   EXT_IN2_DS2
        扩展输入模块2输入口3指示     '   EXT_IN2_DS3
        扩展输入模块2输入口4指示     '   EXT_IN2_DS4
        扩展输入模块3输入口1指示     '  EXT_IN3_DS1
        扩展输入模块3输入口2指示    '    EXT_IN3_DS2
        扩展输入模块3输入口3指示    '    EXT_IN3_DS3
        扩展输入模块3输入口4指示    '    EXT_IN3_DS4
        扩展输入模块4输入口1指示   '     EXT_IN4_DS1
        扩展输入模块4输入口2指示  '      EXT_IN4_DS2
        扩展输入模块4输入口3指示   '     EXT_IN4_DS3
        扩展输入模块4输入口4指示   '     EXT_IN4_DS4
        总数
    End Enum

    ''' <summary>
    ''' 紧急输入口状态 takes 0, which shifts the inputs up by one: 输入口n状态 = n, e.g. 输入口12状态 = 12.
    ''' </summary>
    Public Enum JianKong36
        紧急输入口状态  '            EMCYIN_ST
        输入口1状态   '             IN_INPUT1_ST
        输入口2状态   '             IN_INPUT2_ST
        输入口3状态     '           IN_INPUT3_ST
        输入口4状态     '           IN_INPUT4_ST
        输入口5状态     '           IN_INPUT5_ST
        输入口6状态    '            IN_INPUT6_ST
        输入口7状态     '           IN_INPUT7_ST
        输入口8状态     '           IN_INPUT8_ST
        输入口9状态    '            IN_INPUT9_ST
        输入口10状态   '            IN_INPUT10_ST
        输入口11状态    '           IN_INPUT11_ST
        输入口12状态    '           IN_INPUT12_ST
        保留1  '                  NO_NAME )
        保留2  '                  NO_NAME )
        保留3  '                  NO_NAME )
        总数
    End Enum
    ''' <summary>
    ''' Module-by-input layout in state form: (module − 1) × 4 + (input − 1), so module 3 input 1 is
    ''' 8.
    ''' </summary>
    Public Enum JianKong37
        扩展输入模块1输入口1状态    ' EXT_IN1_ST1
        扩展输入模块1输入口2状态   '  EXT_IN1_ST2
        扩展输入模块1输入口3状态   '  EXT_IN1_ST3
        扩展输入模块1输入口4状态   '  EXT_IN1_ST4
        扩展输入模块2输入口1状态   '  EXT_IN2_ST1
        扩展输入模块2输入口2状态   '  EXT_IN2_ST2
        扩展输入模块2输入口3状态  '   EXT_IN2_ST3
        扩展输入模块2输入口4状态   '  EXT_IN2_ST4
        扩展输入模块3输入口1状态    ' EXT_IN3_ST1
        扩展输入模块3输入口2状态    ' EXT_IN3_ST2
        扩展输入模块3输入口3状态    ' EXT_IN3_ST3
        扩展输入模块3输入口4状态   '  EXT_IN3_ST4
        扩展输入模块4输入口1状态    ' EXT_IN4_ST1
        扩展输入模块4输入口2状态  '   EXT_IN4_ST2
        扩展输入模块4输入口3状态   '  EXT_IN4_ST3
        扩展输入模块4输入口4状态   '  EXT_IN4_ST4
        总数
    End Enum
    ''' <summary>
    ''' Two relay outputs take 0 and 1, programmable outputs 1 to 10 take 2 to 11 (output n at n +
    ''' 1), and 保留 fills 12 to 15.
    ''' </summary>
    Public Enum JianKong38
        燃油继电器输出状态  '        FUELREL_OUT_ST
        起动继电器输出状态  '        STARTREL_OUT_ST
        可编程输出口1状态    '       PROGOUT1_ST
        可编程输出口2状态    '       PROGOUT2_ST
        可编程输出口3状态    '       PROGOUT3_ST
        可编程输出口4状态     '      PROGOUT4_ST
        可编程输出口5状态     '      PROGOUT5_ST
        可编程输出口6状态     '      PROGOUT6_ST
        可编程输出口7状态     '      PROGOUT7_ST
        可编程输出口8状态     '      PROGOUT8_ST
        可编程输出口9状态  '         PROGOUT9_ST
        可编程输出口10状态 '         PROGOUT9_ST
        保留1               '        NO_NAME
        保留2               '        NO_NAME
        保留3               '        NO_NAME
        保留4               '        NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Two expansion output modules of eight outputs each, so value = (module − 1) × 8 + (output −
    ''' 1). For example, module 2 output 1 is 8.
    ''' </summary>
    Public Enum JianKong39
        扩展输出模块1输出口1状态      ' EXTOUT1_O1_ST
        扩展输出模块1输出口2状态      ' EXTOUT1_O2_ST
        扩展输出模块1输出口3状态     '  EXTOUT1_O3_ST
        扩展输出模块1输出口4状态    '   EXTOUT1_O4_ST
        扩展输出模块1输出口5状态   '    EXTOUT1_O5_ST
        扩展输出模块1输出口6状态    '   EXTOUT1_O6_ST
        扩展输出模块1输出口7状态   '    EXTOUT1_O7_ST
        扩展输出模块1输出口8状态     '  EXTOUT1_O8_ST
        扩展输出模块2输出口1状态      ' EXTOUT2_O1_ST
        扩展输出模块2输出口2状态      ' EXTOUT2_O2_ST
        扩展输出模块2输出口3状态    '   EXTOUT2_O3_ST
        扩展输出模块2输出口4状态   '    EXTOUT2_O4_ST
        扩展输出模块2输出口5状态     '  EXTOUT2_O5_ST
        扩展输出模块2输出口6状态    '   EXTOUT2_O6_ST
        扩展输出模块2输出口7状态   '    EXTOUT2_O7_ST
        扩展输出模块2输出口8状态       'EXTOUT2_O8_ST
        总数
    End Enum
    ''' <summary>
    ''' Shutdown form of JianKong23's layout, with the block for sensor s starting at (s − 3) × 4,
    ''' so sensor 6 starts at 12.
    ''' </summary>
    Public Enum JianKong4
        传感器3开路报警停机  '        SEN3_OPEN_SDALRM
        传感器3高报警停机    '        SEN3_HI_SDALRM
        传感器3低报警停机   '         SEN3_LO_SDALRM
        保留1                  '      NO_NAME
        传感器4开路报警停机  '        SEN4_OPEN_SDALRM
        传感器4高报警停机    '        SEN4_HI_SDALRM
        传感器4低报警停机    '        SEN4_LO_SDALRM
        保留2                  '       NO_NAME
        传感器5开路报警停机  '        SEN5_OPEN_SDALRM
        传感器5高报警停机  '          SEN5_HI_SDALRM
        传感器5低报警停机   '         SEN5_LO_SDALRM
        保留3                   '     NO_NAME
        传感器6开路报警停机    '       SEN6_OPEN_SDALRM
        传感器6高报警停机    '        SEN6_HI_SDALRM
        传感器6低报警停机    '        SEN6_LO_SDALRM
        保留4                      '   NO_NAME
        总数
    End Enum
    ''' <summary>
    ''' Modules 3 and 4 in the eight-output layout: value = (module − 3) × 8 + (output − 1), so
    ''' module 4 output 3 is 10.
    ''' </summary>
    Public Enum JianKong40
        扩展输出模块3输出口1状态     '   EXTOUT3_O1_ST
        扩展输出模块3输出口2状态      ' EXTOUT3_O2_ST
        扩展输出模块3输出口3状态     '   EXTOUT3_O3_ST
        扩展输出模块3输出口4状态      ' EXTOUT3_O4_ST
        扩展输出模块3输出口5状态     '   EXTOUT3_O5_ST
        扩展输出模块3输出口6状态    '    EXTOUT3_O6_ST
        扩展输出模块3输出口7状态    '    EXTOUT3_O7_ST
        扩展输出模块3输出口8状态    '    EXTOUT3_O8_ST
        扩展输出模块4输出口1状态     '   EXTOUT4_O1_ST
        扩展输出模块4输出口2状态      ' EXTOUT4_O2_ST
        扩展输出模块4输出口3状态     '   EXTOUT4_O3_ST
        扩展输出模块4输出口4状态      ' EXTOUT4_O4_ST
        扩展输出模块4输出口5状态    '    EXTOUT4_O5_ST
        扩展输出模块4输出口6状态    '    EXTOUT4_O6_ST
        扩展输出模块4输出口7状态   '     EXTOUT4_O7_ST
        扩展输出模块4输出口8状态    '    EXTOUT4_O8_ST
        总数
    End Enum
    ''' <summary>
    ''' Modules 5 and 6: value = (module − 5) × 8 + (output − 1), so module 6 output 8 is 15.
    ''' </summary>
    Public Enum JianKong41
        扩展输出模块5输出口1状态     '   EXTOUT5_O1_ST
        扩展输出模块5输出口2状态   '     EXTOUT5_O2_ST
        扩展输出模块5输出口3状态   '     EXTOUT5_O3_ST
        扩展输出模块5输出口4状态    '    EXTOUT5_O4_ST
        扩展输出模块5输出口5状态    '    EXTOUT5_O5_ST
        扩展输出模块5输出口6状态   '     EXTOUT5_O6_ST
        扩展输出模块5输出口7状态   '     EXTOUT5_O7_ST
        扩展输出模块5输出口8状态   '     EXTOUT5_O8_ST
        扩展输出模块6输出口1状态   '     EXTOUT6_O1_ST
        扩展输出模块6输出口2状态     '   EXTOUT6_O2_ST
        扩展输出模块6输出口3状态   '     EXTOUT6_O3_ST
        扩展输出模块6输出口4状态    '    EXTOUT6_O4_ST
        扩展输出模块6输出口5状态   '     EXTOUT6_O5_ST
        扩展输出模块6输出口6状态   '     EXTOUT6_O6_ST
        扩展输出模块6输出口7状态     '   EXTOUT6_O7_ST
        扩展输出模块6输出口8状态    '    EXTOUT6_O8_ST
        总数
    End Enum
    ''' <summary>
    ''' Modules 7 and 8: value = (module − 7) × 8 + (output − 1), so module 8 output 1 is 8.
    ''' </summary>
    Public Enum JianKong42
        扩展输出模块7输出口1状态      ' EXTOUT7_O1_ST
        扩展输出模块7输出口2状态   '     EXTOUT7_O2_ST
        扩展输出模块7输出口3状态   '     EXTOUT7_O3_ST
        扩展输出模块7输出口4状态   '     EXTOUT7_O4_ST
        扩展输出模块7输出口5状态   '     EXTOUT7_O5_ST
        扩展输出模块7输出口6状态   '     EXTOUT7_O6_ST
        扩展输出模块7输出口7状态    '    EXTOUT7_O7_ST
        扩展输出模块7输出口8状态   '     EXTOUT7_O8_ST
        扩展输出模块8输出口1状态     '   EXTOUT8_O1_ST
        扩展输出模块8输出口2状态     '   EXTOUT8_O2_ST
        扩展输出模块8输出口3状态    '    EXTOUT8_O3_ST
        扩展输出模块8输出口4状态    '    EXTOUT8_O4_ST
        扩展输出模块8输出口5状态      ' EXTOUT8_O5_ST
        扩展输出模块8输出口6状态   '     EXTOUT8_O6_ST
        扩展输出模块8输出口7状态   '     EXTOUT8_O7_ST
        扩展输出模块8输出口8状态     '   EXTOUT8_O8_ST
        总数
    End Enum

    ''' <summary>
    ''' Modules 9 and 10: value = (module − 9) × 8 + (output − 1), so module 10 output 5 is 12.
    ''' </summary>
    Public Enum JianKong43
        扩展输出模块9输出口1状态    '    EXTOUT9_O1_ST
        扩展输出模块9输出口2状态     '   EXTOUT9_O2_ST
        扩展输出模块9输出口3状态   '     EXTOUT9_O3_ST
        扩展输出模块9输出口4状态     '   EXTOUT9_O4_ST
        扩展输出模块9输出口5状态    '    EXTOUT9_O5_ST
        扩展输出模块9输出口6状态   '     EXTOUT9_O6_ST
        扩展输出模块9输出口7状态     '   EXTOUT9_O7_ST
        扩展输出模块9输出口8状态   '     EXTOUT9_O8_ST
        扩展输出模块10输出口1状态     '  EXTOUT10_O1_ST
        扩展输出模块10输出口2状态     '  EXTOUT10_O2_ST
        扩展输出模块10输出口3状态    '   EXTOUT10_O3_ST
        扩展输出模块10输出口4状态    '   EXTOUT10_O4_ST
        扩展输出模块10输出口5状态     '  EXTOUT10_O5_ST
        扩展输出模块10输出口6状态    '   EXTOUT10_O6_ST
        扩展输出模块10输出口7状态    '   EXTOUT10_O7_ST
        扩展输出模块10输出口8状态    '   EXTOUT10_O8_ST
        总数
    End Enum
    ''' <summary>
    ''' Only 0 to 7 are named; 保留1 to 8 pad the group to sixteen.
    ''' </summary>
    Public Enum JianKong44
        市电正常    '        MAINS_DS
        市电合闸    '        MAINS_CLOSESW_O
        发电正常    '        GENE_DS
        发电合闸     '       GENE_CLOSESW_O
        可编程LED1状态      ' PROG_LED1_ST
        可编程LED2状态      ' PROG_LED2_ST
        可编程LED3状态      ' PROG_LED3_ST
        可编程LED4状态     '  PROG_LED4_ST
        保留1                 '   NO_NAME
        保留2                 '   NO_NAME
        保留3                  '  NO_NAME
        保留4                  '  NO_NAME
        保留5                   ' NO_NAME
        保留6                    ' NO_NAME
        保留7                  '  NO_NAME
        保留8                    ' NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Seven mains status members take 0 to 6, and nine 保留 take 7 to 15.
    ''' </summary>
    Public Enum JianKong45
        市电异常                  ' MAINS_F_S
        市电过压                 ' MAINS_O_VOLT_S
        市电欠压               '   MAINS_U_VOLT_S
        市电过频               '   MAINS_O_FREQ_S
        市电欠频             '     MAINS_U_FREQ_S
        市电缺相               '   MAINS_PHA_MIS_SDWRNNING_TPA
        市电逆相序            '    MAINS_ROT_PHA_MIS_S
        保留1                    ' NO_NAME
        保留2                  ' NO_NAME
        保留3               '  NO_NAME
        保留4                '  NO_NAME
        保留5                 '  NO_NAME
        保留6                   ' NO_NAME
        保留7                ' NO_NAME
        保留8                 '  NO_NAME
        保留9               '    NO_NAME
        总数
    End Enum
    ''' <summary>
    ''' Same input layout as JianKong30: input n is at n − 1, with 保留 at 12 to 15.
    ''' </summary>
    Public Enum JianKong46
        输入口1有效        '      INPUT1_EN
        输入口2有效        '      INPUT2_EN
        输入口3有效         '     INPUT3_EN
        输入口4有效        '      INPUT4_EN
        输入口5有效        '      INPUT5_EN
        输入口6有效         '     INPUT6_EN
        输入口7有效         '     INPUT7_EN
        输入口8有效        '      INPUT8_EN
        输入口9有效       '       INPUT9_EN
        输入口10有效     '        INPUT10_EN
        输入口11有效      '       INPUT11_EN
        输入口12有效       '      INPUT12_EN
        保留1               '     NO_NAME
        保留2               '     NO_NAME
        保留3               '      NO_NAME
        保留4              '       NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Module-by-input layout in enabled form: (module − 1) × 4 + (input − 1), so module 4 input 4
    ''' is 15.
    ''' </summary>
    Public Enum JianKong47
        扩展输入模块1输入口1有效      ' EXT_IN_EN1
        扩展输入模块1输入口2有效    '   EXT_IN_EN2
        扩展输入模块1输入口3有效    '   EXT_IN_EN3
        扩展输入模块1输入口4有效     '  EXT_IN_EN4
        扩展输入模块2输入口1有效      ' EXT_IN2_EN1
        扩展输入模块2输入口2有效      ' EXT_IN2_EN2
        扩展输入模块2输入口3有效     '  EXT_IN2_EN3
        扩展输入模块2输入口4有效      ' EXT_IN3_EN1
        扩展输入模块3输入口1有效      ' EXT_IN3_EN1
        扩展输入模块3输入口2有效      ' EXT_IN3_EN2
        扩展输入模块3输入口3有效      ' EXT_IN3_EN3
        扩展输入模块3输入口4有效     '  EXT_IN3_EN4
        扩展输入模块4输入口1有效     '  EXT_IN4_EN1
        扩展输入模块4输入口2有效  '     EXT_IN4_EN2
        扩展输入模块4输入口3有效     '  EXT_IN4_EN3
        扩展输入模块4输入口4有效     '  EXT_IN4_EN4
        总数
    End Enum

    ''' <summary>
    ''' Shutdown counterpart of JianKong24 for expansion input module 1, using the same four-slot
    ''' sensor blocks.
    ''' </summary>
    Public Enum JianKong5
        扩展输入模块1传感器1开路报警停机
        扩展输入模块1传感器1高报警停机
        扩展输入模块1传感器1低报警停机
        保留1
        扩展输入模块1传感器2开路报警停机
        扩展输入模块1传感器2高报警停机
        扩展输入模块1传感器2低报警停机
        保留2
        扩展输入模块1传感器3开路报警停机
        扩展输入模块1传感器3高报警停机
        扩展输入模块1传感器3低报警停机
        保留3
        扩展输入模块1传感器4开路报警停机
        扩展输入模块1传感器4高报警停机
        扩展输入模块1传感器4低报警停机
        保留4
        总数
    End Enum

    ''' <summary>
    ''' Module 2 version of JianKong5, with identical positions.
    ''' </summary>
    Public Enum JianKong6
        扩展输入模块2传感器1开路报警停机
        扩展输入模块2传感器1高报警停机
        扩展输入模块2传感器1低报警停机
        保留1
        扩展输入模块2传感器2开路报警停机
        扩展输入模块2传感器2高报警停机
        扩展输入模块2传感器2低报警停机
        保留2
        扩展输入模块2传感器3开路报警停机
        扩展输入模块2传感器3高报警停机
        扩展输入模块2传感器3低报警停机
        保留3
        扩展输入模块2传感器4开路报警停机
        扩展输入模块2传感器4高报警停机
        扩展输入模块2传感器4低报警停机
        保留4
        总数
    End Enum

    ''' <summary>
    ''' Module 3 version of JianKong5, with identical positions.
    ''' </summary>
    Public Enum JianKong7
        扩展输入模块3传感器1开路报警停机
        扩展输入模块3传感器1高报警停机
        扩展输入模块3传感器1低报警停机
        保留1
        扩展输入模块3传感器2开路报警停机
        扩展输入模块3传感器2高报警停机
        扩展输入模块3传感器2低报警停机
        保留2
        扩展输入模块3传感器3开路报警停机
        扩展输入模块3传感器3高报警停机
        扩展输入模块3传感器3低报警停机
        保留3
        扩展输入模块3传感器4开路报警停机
        扩展输入模块3传感器4高报警停机
        扩展输入模块3传感器4低报警停机
        保留4
        总数
    End Enum

    ''' <summary>
    ''' Module 4 version of JianKong5, with identical positions.
    ''' </summary>
    Public Enum JianKong8
        扩展输入模块4传感器1开路报警停机
        扩展输入模块4传感器1高报警停机
        扩展输入模块4传感器1低报警停机
        保留1
        扩展输入模块4传感器2开路报警停机
        扩展输入模块4传感器2高报警停机
        扩展输入模块4传感器2低报警停机
        保留2
        扩展输入模块4传感器3开路报警停机
        扩展输入模块4传感器3高报警停机
        扩展输入模块4传感器3低报警停机
        保留3
        扩展输入模块4传感器4开路报警停机
        扩展输入模块4传感器4高报警停机
        扩展输入模块4传感器4低报警停机
        保留4
        总数
    End Enum

    ''' <summary>
    ''' Inputs 1 to 12 take 0 to 11 and 保留 takes 12 to 15, the same layout as JianKong30 and
    ''' JianKong46.
    ''' </summary>
    Public Enum JianKong9
        输入口1停机
        输入口2停机
        输入口3停机
        输入口4停机
        输入口5停机
        输入口6停机
        输入口7停机
        输入口8停机
        输入口9停机
        输入口10停机
        输入口11停机
        输入口12停机
        保留1
        保留2
        保留3
        保留4
        总数
    End Enum


    ''' <summary>
    ''' VB identifiers ignore case, so this name occupies the same spelling as a JianKong11 would.
    ''' Expansion output module n sits at n + 4 here (module 1 at 5, module 10 at 14).
    ''' </summary>
    Public Enum Jiankong11
        维护2时间到                      'MAINTE2_COM
        维护3时间到     '                 MAINTE3_COM
        扩展输入模块2通信失败报警停机    'EXTDAN2_FAIL_SD
        扩展输入模块3通信失败报警停机 '   EXTDAN3_FAIL_SD
        扩展输入模块4通信失败报警停机 '   EXTDAN4_FAIL_SD
        扩展输出模块1通信失败报警停机 '   EXTOUT1_FAIL_SD
        扩展输出模块2通信失败报警停机 '   EXTOUT2_FAIL_SD
        扩展输出模块3通信失败报警停机 '   EXTOUT3_FAIL_SD
        扩展输出模块4通信失败报警停机 '   EXTOUT4_FAIL_SD
        扩展输出模块5通信失败报警停机' EXTOUT5_FAIL_SD
        扩展输出模块6通信失败报警停机' EXTOUT6_FAIL_SD
        扩展输出模块7通信失败报警停机 '   EXTOUT7_FAIL_SD
        扩展输出模块8通信失败报警停机' EXTOUT8_FAIL_SD
        扩展输出模块9通信失败报警停机 '   EXTOUT9_FAIL_SD
        扩展输出模块10通信失败报警停机 '  EXTOUT10_FAIL_SD
        扩展显示模块1通信失败报警停机 '   EXTDIS1_FAIL_SD
        总数
    End Enum

    ''' <summary>
    ''' Only display modules 2 to 4 are named, at 0 to 2; thirteen 保留 fill 3 to 15.
    ''' </summary>
    Public Enum Jiankong12
        扩展显示模块2通信失败报警停机 '   EXTDIS2_FAIL_SD
        扩展显示模块3通信失败报警停机 '   EXTDIS3_FAIL_SD
        扩展显示模块4通信失败报警停机 '   EXTDIS4_FAIL_SD
        保留1                          '   NO_NAME
        保留2                           '  NO_NAME
        保留3                            ' NO_NAME
        保留4                           '  NO_NAME
        保留5                           '  NO_NAME
        保留6                            ' NO_NAME
        保留7                             'NO_NAME
        保留8                           '  NO_NAME
        保留9                            ' NO_NAME
        保留10                           '  NO_NAME
        保留11                            ' NO_NAME
        保留12                          '   NO_NAME
        保留13                           '  NO_NAME
        总数
    End Enum

    ''' <summary>
    ''' Same layout as JianKong17 in trip-and-stop form: 输入口n跳闸停机 = n + 3.
    ''' </summary>
    Public Enum Jiankong13
        过流跳闸停机 '            OVER_CURT_TP
        维护时间到跳闸停机 '     MAINTE_SDWRNNING_TP
        逆功率跳闸停机 '        REVRSEPOWER_SDWRNNING_TP
        过功率跳闸停机' '        OVERLOAD_SDWRNNING_TP
        输入口1跳闸停机' '       IN_INPUT1_SDWRNNING_TP
        输入口2跳闸停机' '       IN_INPUT2_SDWRNNING_TP
        输入口3跳闸停机' '       IN_INPUT3_SDWRNNING_TP
        输入口4跳闸停机' '       IN_INPUT4_SDWRNNING_TP
        输入口5跳闸停机' '       IN_INPUT5_SDWRNNING_TP
        输入口6跳闸停机' '       IN_INPUT6_SDWRNNING_TP
        输入口7跳闸停机' '       IN_INPUT7_SDWRNNING_TP
        输入口8跳闸停机' '       IN_INPUT8_SDWRNNING_TP
        输入口9跳闸停机' '       IN_INPUT9_SDWRNNING_TP
        输入口10跳闸停机' '      IN_INPUT10_SDWRNNING_TP
        输入口11跳闸停机' '      IN_INPUT11_SDWRNNING_TP
        输入口12跳闸停机' '      IN_INPUT12_SDWRNNING_TP
        总数
    End Enum

    ''' <summary>
    ''' Display modules 2 to 4 take 0 to 2, 保留 takes 3 to 5, mains trips take 6 to 11, and four
    ''' faults take 12 to 15.
    ''' </summary>
    Public Enum Jiankong16
        扩展显示模块2通信失败跳闸停机   ' EXTDIS2_FALS_SW_TP
        扩展显示模块3通信失败跳闸停机   ' EXTDIS3_FALS_SW_TP
        扩展显示模块4通信失败跳闸停机   ' EXTDIS4_FALS_SW_TP
        保留1                                 'NO_NAME
        保留2                            '  ' NO_NAME
        保留3                             'NO_NAME
        市电过频跳闸停机      '            MAINS_O_FREQ_SD
        市电欠频跳闸停机      '            MAINS_U_FREQ_SD
        市电过压跳闸停机        '          MAINS_O_VOLT_SD
        市电欠压跳闸停机       '           MAINS_UFVOLT_SD
        市电频率变化跳闸停机      '        MAINS_FREQCHA_SD
        市电矢量漂移跳闸停机    '         MAINS_VECSHIFT_SD
        同步失败跳闸停机       '          SYNCH_FAIL_SD
        失磁故障跳闸停机       '          LOSEMAG_SD
        接地故障跳闸停机        '         EARTH_SD
        电流不平衡跳闸停机        '       CUR_UNBALANCE_SD
        总数
    End Enum

    ''' <summary>
    ''' Trip-without-stop version of JianKong15 in the same order, so output module n is again at n
    ''' + 4.
    ''' </summary>
    Public Enum Jiankong19

        GSM通信失败跳闸不停机       ' GSM_FAIL_SW_TPFA
        扩展输入模块1通信失败跳闸不停机 ' '   EXTDAN1_FAIL_SW_TPA
        扩展输入模块2通信失败跳闸不停机 ' '   EXTDAN2_FAIL_SW_TPA
        扩展输入模块3通信失败跳闸不停机  ' ''  EXTDAN3_FAIL_SW_TPA
        维护2时间到  '                  MAINTE2_COM
        维护3时间到  '                  MAINTE3_COM
        扩展输出模块2通信失败跳闸不停机 ' '   EXTOUT2_FAIL_SW_TPA
        扩展输出模块3通信失败跳闸不停机 ' '   EXTOUT3_FAIL_SW_TPA
        扩展输出模块4通信失败跳闸不停机 ' '   EXTOUT4_FAIL_SW_TPA
        扩展输出模块5通信失败跳闸不停机 ' '   EXTOUT5_FAIL_SW_TPA
        扩展输出模块6通信失败跳闸不停机 ' '   EXTOUT6_FAIL_SW_TPA
        扩展输出模块7通信失败跳闸不停机  '  ' EXTOUT7_FAIL_SW_TPA
        扩展输出模块8通信失败跳闸不停机 ' '   EXTOUT8_FAIL_SW_TPA
        扩展输出模块9通信失败跳闸不停机 ' '   EXTOUT9_FAIL_SW_TPA
        扩展输出模块10通信失败跳闸不停机 ' '  EXTOUT10_FAIL_SW_TPA
        扩展显示模块1通信失败跳闸不停机 ' '   EXTDIS1_FAIL_SW_TPA
        总数
    End Enum

End Module
