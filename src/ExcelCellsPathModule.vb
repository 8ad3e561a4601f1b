''' <summary>
''' Holds, in shared module fields, the worksheet cell addresses for three sheet layouts whose
''' fields carry the prefixes Teig, Chug and Koug. Each address is kept twice: as a pair in a String
''' array of alternating column letters and row numbers, and as one joined string. CellSetting_Loads
''' replaces every array, in a fixed order, from the lines of a settings file in the program folder.
''' It then calls the three ArrayToRange methods, which rebuild each joined string by concatenating
''' its pair, so "O" and "5" become "O5". ReDimArray resizes every array to its declared length,
''' padding or cutting. No method checks that a pair forms a real cell address.
''' </summary>
Module ExcelCellsPathModule
    ''' <summary>
    ''' These are Friend Integer fields rather than constants, so any code in the assembly can
    ''' reassign them. They start as the distinct values 1, 2 and 3, and no method in this module
    ''' changes them.
    ''' </summary>
    Friend PSHIYOU_Sheet As Integer = 1
    Friend ICHIRAN_Sheet As Integer = 2
    ''' <summary>
    ''' Declared As Integer like the two fields above, so it holds the number 3 and not text,
    ''' despite the Str in its name.
    ''' </summary>
    Friend KOJIN_SheetStr As Integer = 3
    '*************************************************************************
    '小中高セルの場所について
    '
    'Rangeの場所は、ここで一括管理
    'この数字をCellSetting内部のシートにコピペで入れておく
    'リアルタイムで反映するようにしておく。
    '1.CellSettingをロード
    '2.CellSetting内の字列をArrayに格納
    '3.Arrayを文字連結してRangeを作成
    '
    '他フォームの選択中指導要録が使っていればOK!
    '
    '  1.他フォームはここを参照し処理する
    '　2.CellSetting内部のシートをロード時に反映
    '　3.CellSettingのセル場所書き変え後もここに連携するようにする。
    '*************************************************************************
    Friend Teig_KihonRange_Array() As String = {"B", "2", _
                                                "G", "2", _
                                                "I", "2", _
                                                "L", "2", _
                                                "Q", "2", _
                                                "S", "2"}
    ''' <summary>
    ''' Joined form of Teig_KihonRange_Array. Pair 0, "B" and "2", gives "B2". These initial strings
    ''' stay in force whenever no settings file exists, because Teig_ArrayToRange only runs after a
    ''' load or an OK in RangeSetForm. Keep each one equal to its pair in the array above, or the
    ''' app will use different cells depending on whether the file is present.
    ''' </summary>
    Friend Teig_NenCell_Range As String = "B2"
    ''' <summary>
    ''' This is pair 1 of Teig_KihonRange_Array, indices 2 and 3, and "G2" with the declared values.
    ''' From this field on, the Teig header cells sit one column right of the Chug and Koug ones: G,
    ''' I, L, Q and S against F, H, K, P and R. Nen is B2 in all three layouts.
    ''' </summary>
    Friend Teig_GakkiCell_Range As String = "G2"
    Friend Teig_GaknenCell_Range As String = "I2"
    Friend Teig_KumiCell_Range As String = "L2"
    ''' <summary>
    ''' Syuban is built from indices 8 and 9 of the Kihon array. A settings line for this layout
    ''' therefore needs at least ten fields before Syuban can be built, and twelve before Name can.
    ''' </summary>
    Friend Teig_SyubanCell_Range As String = "Q2"
    Friend Teig_NameCell_Range As String = "S2"
    '*************************************************************************
    'Array名    ：Teig_KouRange_Array
    'Range      ：Teig_Kou_Range
    Friend Teig_KouRange_Array() As String = {"O", "5", _
                                              "O", "6", _
                                              "O", "7", _
                                              "O", "8", _
                                              "O", "9", _
                                              "O", "10", _
                                              "O", "11", _
                                              "O", "12", _
                                              "O", "13", _
                                              "O", "14"}
    ''' <summary>
    ''' The Kou addresses run down column O, one row per field, from O5 to O14, in the order of the
    ''' ten pairs of Teig_KouRange_Array. Pair k, at indices 2k and 2k+1, gives row 5+k, so
    ''' Teig_KouKoukyo_Range at pair 9 reads "O" and "14". Reordering the array without reordering
    ''' the matching assignments in Teig_ArrayToRange sends each pair to a different field.
    ''' </summary>
    Friend Teig_KouKihon_Range As String = "O5"
    Friend Teig_KouKenko_Range As String = "O6"
    Friend Teig_KouJisyu_Range As String = "O7"
    Friend Teig_KouSekinin_Range As String = "O8"
    Friend Teig_KouSouikuhu_Range As String = "O9"
    Friend Teig_KouOmoiya_Range As String = "O10"
    Friend Teig_KouSeimei_Range As String = "O11"
    Friend Teig_KouKinrou_Range As String = "O12"
    Friend Teig_KouKousei_Range As String = "O13"
    Friend Teig_KouKoukyo_Range As String = "O14"
    ''' <summary>
    ''' Teig Toku has three pairs, O17 to O19, where Chug and Koug use four. Its length of six is
    ''' tied to three other places: ReDimArray's upper bound of 5, the three Toku assignments in
    ''' Teig_ArrayToRange, and the settings-file line that fills it. Adding a fourth Teig Toku cell
    ''' means changing all of them together.
    ''' </summary>
    Friend Teig_TokuRange_Array() As String = {"O", "17", _
                                              "O", "18", _
                                              "O", "19"}
    ''' <summary>
    ''' Each default equals the joined pair above it, for example "O" plus "17" gives "O17". The
    ''' strings and the array stay in step only until something changes one of them without running
    ''' Teig_ArrayToRange.
    ''' </summary>
    Friend Teig_Toku1_Range As String = "O17"
    Friend Teig_Toku2_Range As String = "O18"
    Friend Teig_Toku3_Range As String = "O19"
    ''' <summary>
    ''' Koku, San, Sei, On, Zu and Tai together cover O23 to O45 with no gap, each block starting on
    ''' the row after the previous one ends. Every address is an independent string, though. Moving
    ''' one block in the settings file leaves the others where they are and can make two fields
    ''' point at the same cell.
    ''' </summary>
    Friend Teig_KokuRange_Array() As String = {"O", "23", _
                                              "O", "24", _
                                              "O", "25", _
                                              "O", "26", _
                                              "O", "27"}
    ''' <summary>
    ''' Teig_ArrayToRange maps pair 0 to Koku1 through pair 4 to Koku5, so indices 8 and 9 must
    ''' exist. The declared array has exactly ten elements.
    ''' </summary>
    Friend Teig_Koku1_Range As String = "O23"
    Friend Teig_Koku2_Range As String = "O24"
    Friend Teig_Koku3_Range As String = "O25"
    Friend Teig_Koku4_Range As String = "O26"
    Friend Teig_Koku5_Range As String = "O27"
    ''' <summary>
    ''' San has four pairs, O28 to O31, read at indices 0 to 7. The Teig group has no Sya or Rika
    ''' array, so its San block follows Koku directly.
    ''' </summary>
    Friend Teig_SanRange_Array() As String = {"O", "28", _
                                              "O", "29", _
                                              "O", "30", _
                                              "O", "31"}
    Friend Teig_San1_Range As String = "O28"
    Friend Teig_San2_Range As String = "O29"
    Friend Teig_San3_Range As String = "O30"
    Friend Teig_San4_Range As String = "O31"
    ''' <summary>
    ''' Sei appears only in the Teig group: three pairs, O32 to O34. ReDimArray gives it an upper
    ''' bound of 5, and its settings line needs six fields.
    ''' </summary>
    Friend Teig_SeiRange_Array() As String = {"O", "32", _
                                          "O", "33", _
                                          "O", "34"}
    Friend Teig_Sei1_Range As String = "O32"
    Friend Teig_Sei2_Range As String = "O33"
    Friend Teig_Sei3_Range As String = "O34"
    ''' <summary>
    ''' On has four pairs, O35 to O38. Like every block, its index numbering restarts at 0 inside
    ''' its own array.
    ''' </summary>
    Friend Teig_OnRange_Array() As String = {"O", "35", _
                                            "O", "36", _
                                            "O", "37", _
                                            "O", "38"}
    Friend Teig_On1_Range As String = "O35"
    Friend Teig_On2_Range As String = "O36"
    Friend Teig_On3_Range As String = "O37"
    Friend Teig_On4_Range As String = "O38"
    ''' <summary>
    ''' Zu has four pairs, O39 to O42, and the settings line that fills it needs eight fields.
    ''' </summary>
    Friend Teig_ZuRange_Array() As String = {"O", "39", _
                                            "O", "40", _
                                            "O", "41", _
                                            "O", "42"}
    Friend Teig_Zu1_Range As String = "O39"
    Friend Teig_Zu2_Range As String = "O40"
    Friend Teig_Zu3_Range As String = "O41"
    Friend Teig_Zu4_Range As String = "O42"
    ''' <summary>
    ''' Teig Tai has three pairs, O43 to O45, while the Chug and Koug Tai arrays have four. The two
    ''' shapes cannot share one settings line format.
    ''' </summary>
    Friend Teig_TaiRange_Array() As String = {"O", "43", _
                                           "O", "44", _
                                           "O", "45"}
    Friend Teig_Tai1_Range As String = "O43"
    Friend Teig_Tai2_Range As String = "O44"
    Friend Teig_Tai3_Range As String = "O45"
    ''' <summary>
    ''' The Shoken addresses are in column R, not O, at rows 6, 19 and 32. Pair 0 feeds Kou, pair 1
    ''' Toku and pair 2 Gaku. Chug and Koug insert a Sougou pair before Gaku, so the same pair index
    ''' feeds a different field there.
    ''' </summary>
    Friend Teig_ShokenRange_Array() As String = {"R", "6", _
                                           "R", "19", _
                                           "R", "32"}
    Friend Teig_KouShoken_Range As String = "R6"
    Friend Teig_TokuShoken_Range As String = "R19"
    Friend Teig_GakuShoken_Range As String = "R32"
    ''' <summary>
    ''' Thirteen pairs, all on row 49: twelve month columns and a Kei column. The columns skip J, L,
    ''' N and P, so they are not consecutive letters and cannot be derived from a start column; each
    ''' pair is stored explicitly. The array starts at month 4, so the fields below follow the array
    ''' order, not the calendar.
    ''' </summary>
    Friend Teig_NissJyugyoRange_Array() As String = {"F", "49", _
                                                "G", "49", _
                                                "H", "49", _
                                                "I", "49", _
                                                "K", "49", _
                                                "M", "49", _
                                                "O", "49", _
                                                "Q", "49", _
                                                "R", "49", _
                                                "S", "49", _
                                                "T", "49", _
                                                "U", "49", _
                                                "V", "49"}
    ''' <summary>
    ''' Teig_NissJyugyo4_Range matches pair 0, "F" and "49". Teig_NissJyugyo1_Range further down
    ''' matches pair 9, "S" and "49", so each field's position in the array comes from the order,
    ''' not from the month number in its name.
    ''' </summary>
    Friend Teig_NissJyugyo4_Range As String = "F49"
    Friend Teig_NissJyugyo5_Range As String = "G49"
    Friend Teig_NissJyugyo6_Range As String = "H49"
    Friend Teig_NissJyugyo7_Range As String = "I49"
    Friend Teig_NissJyugyo8_Range As String = "K49"
    Friend Teig_NissJyugyo9_Range As String = "M49"
    Friend Teig_NissJyugyo10_Range As String = "O49"
    Friend Teig_NissJyugyo11_Range As String = "Q49"
    Friend Teig_NissJyugyo12_Range As String = "R49"
    Friend Teig_NissJyugyo1_Range As String = "S49"
    Friend Teig_NissJyugyo2_Range As String = "T49"
    Friend Teig_NissJyugyo3_Range As String = "U49"
    Friend Teig_NissJyugyoKei_Range As String = "V49"

    ''' <summary>
    ''' Same thirteen columns as the Jyugyo array, one row lower at 50. The four Niss arrays are
    ''' separate, so changing a month column in one leaves the other three rows on the old column.
    ''' </summary>
    Friend Teig_NissSyuteiRange_Array() As String = {"F", "50", _
                                              "G", "50", _
                                              "H", "50", _
                                              "I", "50", _
                                              "K", "50", _
                                              "M", "50", _
                                              "O", "50", _
                                              "Q", "50", _
                                              "R", "50", _
                                              "S", "50", _
                                              "T", "50", _
                                              "U", "50", _
                                              "V", "50"}
    ''' <summary>
    ''' Defaults mirror the array above it pair by pair: pair 12, "V" and "50", gives
    ''' Teig_NissSyuteiKei_Range.
    ''' </summary>
    Friend Teig_NissSyutei4_Range As String = "F50"
    Friend Teig_NissSyutei5_Range As String = "G50"
    Friend Teig_NissSyutei6_Range As String = "H50"
    Friend Teig_NissSyutei7_Range As String = "I50"
    Friend Teig_NissSyutei8_Range As String = "K50"
    Friend Teig_NissSyutei9_Range As String = "M50"
    Friend Teig_NissSyutei10_Range As String = "O50"
    Friend Teig_NissSyutei11_Range As String = "Q50"
    Friend Teig_NissSyutei12_Range As String = "R50"
    Friend Teig_NissSyutei1_Range As String = "S50"
    Friend Teig_NissSyutei2_Range As String = "T50"
    Friend Teig_NissSyutei3_Range As String = "U50"
    Friend Teig_NissSyuteiKei_Range As String = "V50"

    ''' <summary>
    ''' Row 51 with the same column list as rows 49 and 50. Both the list and the row are stored per
    ''' element, so one array may hold different rows if a settings line says so.
    ''' </summary>
    Friend Teig_NissKessekiRange_Array() As String = {"F", "51", _
                                              "G", "51", _
                                              "H", "51", _
                                              "I", "51", _
                                              "K", "51", _
                                              "M", "51", _
                                              "O", "51", _
                                              "Q", "51", _
                                              "R", "51", _
                                              "S", "51", _
                                              "T", "51", _
                                              "U", "51", _
                                              "V", "51"}
    Friend Teig_NissKesseki4_Range As String = "F51"
    Friend Teig_NissKesseki5_Range As String = "G51"
    Friend Teig_NissKesseki6_Range As String = "H51"
    Friend Teig_NissKesseki7_Range As String = "I51"
    Friend Teig_NissKesseki8_Range As String = "K51"
    Friend Teig_NissKesseki9_Range As String = "M51"
    Friend Teig_NissKesseki10_Range As String = "O51"
    Friend Teig_NissKesseki11_Range As String = "Q51"
    Friend Teig_NissKesseki12_Range As String = "R51"
    Friend Teig_NissKesseki1_Range As String = "S51"
    Friend Teig_NissKesseki2_Range As String = "T51"
    Friend Teig_NissKesseki3_Range As String = "U51"
    Friend Teig_NissKessekiKei_Range As String = "V51"

    ''' <summary>
    ''' Row 52, the last of the four Teig Niss rows and the last Teig address set in this module.
    ''' </summary>
    Friend Teig_NissSyussekiRange_Array() As String = {"F", "52", _
                                              "G", "52", _
                                              "H", "52", _
                                              "I", "52", _
                                              "K", "52", _
                                              "M", "52", _
                                              "O", "52", _
                                              "Q", "52", _
                                              "R", "52", _
                                              "S", "52", _
                                              "T", "52", _
                                              "U", "52", _
                                              "V", "52"}
    Friend Teig_NissSyusseki4_Range As String = "F52"
    Friend Teig_NissSyusseki5_Range As String = "G52"
    Friend Teig_NissSyusseki6_Range As String = "H52"
    Friend Teig_NissSyusseki7_Range As String = "I52"
    Friend Teig_NissSyusseki8_Range As String = "K52"
    Friend Teig_NissSyusseki9_Range As String = "M52"
    Friend Teig_NissSyusseki10_Range As String = "O52"
    Friend Teig_NissSyusseki11_Range As String = "Q52"
    Friend Teig_NissSyusseki12_Range As String = "R52"
    Friend Teig_NissSyusseki1_Range As String = "S52"
    Friend Teig_NissSyusseki2_Range As String = "T52"
    Friend Teig_NissSyusseki3_Range As String = "U52"
    Friend Teig_NissSyussekiKei_Range As String = "V52"
    '*************************************************************************
    Friend Chug_KihonRange_Array() As String = {"B", "2", _
                                                "F", "2", _
                                                "H", "2", _
                                                "K", "2", _
                                                "P", "2", _
                                                "R", "2"}
    ''' <summary>
    ''' Chug and Koug share these six header addresses exactly: B2, F2, H2, K2, P2 and R2. They are
    ''' separate fields filled from separate settings lines, so editing the Chug line does not move
    ''' the Koug header cells.
    ''' </summary>
    Friend Chug_NenCell_Range As String = "B2"
    Friend Chug_GakkiCell_Range As String = "F2"
    Friend Chug_GaknenCell_Range As String = "H2"
    Friend Chug_KumiCell_Range As String = "K2"
    Friend Chug_SyubanCell_Range As String = "P2"
    Friend Chug_NameCell_Range As String = "R2"
    '*************************************************************************
    'Array名    ：Chug_KouRange_Array
    'Range      ：Chug_Kou_Range
    Friend Chug_KouRange_Array() As String = {"N", "5", _
                                              "N", "6", _
                                              "N", "7", _
                                              "N", "8", _
                                              "N", "9", _
                                              "N", "10", _
                                              "N", "11", _
                                              "N", "12", _
                                              "N", "13", _
                                              "N", "14"}
    ''' <summary>
    ''' The Chug Kou addresses run down column N from N5 to N14, one column left of the Teig ones,
    ''' in the same ten-field order.
    ''' </summary>
    Friend Chug_KouKihon_Range As String = "N5"
    Friend Chug_KouKenko_Range As String = "N6"
    Friend Chug_KouJisyu_Range As String = "N7"
    Friend Chug_KouSekinin_Range As String = "N8"
    Friend Chug_KouSouikuhu_Range As String = "N9"
    Friend Chug_KouOmoiya_Range As String = "N10"
    Friend Chug_KouSeimei_Range As String = "N11"
    Friend Chug_KouKinrou_Range As String = "N12"
    Friend Chug_KouKousei_Range As String = "N13"
    Friend Chug_KouKoukyo_Range As String = "N14"
    ''' <summary>
    ''' Chug Toku has four pairs, N17 to N20, one more than Teig. ReDimArray gives it upper bound 7,
    ''' and Chug_ArrayToRange reads up to index 7, so a settings line with only six fields fails
    ''' there.
    ''' </summary>
    Friend Chug_TokuRange_Array() As String = {"N", "17", _
                                              "N", "18", _
                                              "N", "19", _
                                              "N", "20"}
    Friend Chug_Toku1_Range As String = "N17"
    Friend Chug_Toku2_Range As String = "N18"
    Friend Chug_Toku3_Range As String = "N19"
    Friend Chug_Toku4_Range As String = "N20"
    ''' <summary>
    ''' From Koku onward the Chug blocks run down column N without gaps: Koku N24 to N28, Sya N29 to
    ''' N32, San N33 to N36, Rika N37 to N40, On N41 to N44, Zu N45 to N48 and Tai N49 to N52.
    ''' </summary>
    Friend Chug_KokuRange_Array() As String = {"N", "24", _
                                              "N", "25", _
                                              "N", "26", _
                                              "N", "27", _
                                              "N", "28"}
    Friend Chug_Koku1_Range As String = "N24"
    Friend Chug_Koku2_Range As String = "N25"
    Friend Chug_Koku3_Range As String = "N26"
    Friend Chug_Koku4_Range As String = "N27"
    Friend Chug_Koku5_Range As String = "N28"
    ''' <summary>
    ''' Sya exists in the Chug and Koug groups only. Its four pairs make an eight-field settings
    ''' line.
    ''' </summary>
    Friend Chug_SyaRange_Array() As String = {"N", "29", _
                                              "N", "30", _
                                              "N", "31", _
                                              "N", "32"}
    Friend Chug_Sya1_Range As String = "N29"
    Friend Chug_Sya2_Range As String = "N30"
    Friend Chug_Sya3_Range As String = "N31"
    Friend Chug_Sya4_Range As String = "N32"
    Friend Chug_SanRange_Array() As String = {"N", "33", _
                                          "N", "34", _
                                          "N", "35", _
                                          "N", "36"}
    Friend Chug_San1_Range As String = "N33"
    Friend Chug_San2_Range As String = "N34"
    Friend Chug_San3_Range As String = "N35"
    Friend Chug_San4_Range As String = "N36"
    ''' <summary>
    ''' Rika is another block with no Teig counterpart: four pairs, N37 to N40 by default.
    ''' </summary>
    Friend Chug_RikaRange_Array() As String = {"N", "37", _
                                            "N", "38", _
                                            "N", "39", _
                                            "N", "40"}
    Friend Chug_Rika1_Range As String = "N37"
    Friend Chug_Rika2_Range As String = "N38"
    Friend Chug_Rika3_Range As String = "N39"
    Friend Chug_Rika4_Range As String = "N40"
    Friend Chug_OnRange_Array() As String = {"N", "41", _
                                            "N", "42", _
                                            "N", "43", _
                                            "N", "44"}
    Friend Chug_On1_Range As String = "N41"
    Friend Chug_On2_Range As String = "N42"
    Friend Chug_On3_Range As String = "N43"
    Friend Chug_On4_Range As String = "N44"
    Friend Chug_ZuRange_Array() As String = {"N", "45", _
                                            "N", "46", _
                                            "N", "47", _
                                            "N", "48"}
    Friend Chug_Zu1_Range As String = "N45"
    Friend Chug_Zu2_Range As String = "N46"
    Friend Chug_Zu3_Range As String = "N47"
    Friend Chug_Zu4_Range As String = "N48"
    ''' <summary>
    ''' Chug Tai has four pairs against three for Teig, so Chug_Tai4_Range has no Teig equivalent.
    ''' </summary>
    Friend Chug_TaiRange_Array() As String = {"N", "49", _
                                           "N", "50", _
                                           "N", "51", _
                                           "N", "52"}
    Friend Chug_Tai1_Range As String = "N49"
    Friend Chug_Tai2_Range As String = "N50"
    Friend Chug_Tai3_Range As String = "N51"
    Friend Chug_Tai4_Range As String = "N52"
    ''' <summary>
    ''' The Shoken addresses are in column Q at rows 6, 18, 29 and 39. Pair 2 feeds Sougou and pair
    ''' 3 Gaku, one pair more than the Teig Shoken array holds.
    ''' </summary>
    Friend Chug_ShokenRange_Array() As String = {"Q", "6", _
                                           "Q", "18", _
                                           "Q", "29", _
                                           "Q", "39"}
    Friend Chug_KouShoken_Range As String = "Q6"
    Friend Chug_TokuShoken_Range As String = "Q18"
    Friend Chug_SougouShoken_Range As String = "Q29"
    Friend Chug_GakuShoken_Range As String = "Q39"

    ''' <summary>
    ''' The Chug Niss rows are 56 to 59. Each month column is one letter left of its Teig
    ''' counterpart: F becomes E, K becomes J, V becomes U. The same gaps therefore fall at I, K, M
    ''' and O.
    ''' </summary>
    Friend Chug_NissJyugyoRange_Array() As String = {"E", "56", _
                                                "F", "56", _
                                                "G", "56", _
                                                "H", "56", _
                                                "J", "56", _
                                                "L", "56", _
                                                "N", "56", _
                                                "P", "56", _
                                                "Q", "56", _
                                                "R", "56", _
                                                "S", "56", _
                                                "T", "56", _
                                                "U", "56"}
    ''' <summary>
    ''' Pair 0, "E" and "56", is month 4. The Kei pair at indices 24 and 25 gives "U56".
    ''' </summary>
    Friend Chug_NissJyugyo4_Range As String = "E56"
    Friend Chug_NissJyugyo5_Range As String = "F56"
    Friend Chug_NissJyugyo6_Range As String = "G56"
    Friend Chug_NissJyugyo7_Range As String = "H56"
    Friend Chug_NissJyugyo8_Range As String = "J56"
    Friend Chug_NissJyugyo9_Range As String = "L56"
    Friend Chug_NissJyugyo10_Range As String = "N56"
    Friend Chug_NissJyugyo11_Range As String = "P56"
    Friend Chug_NissJyugyo12_Range As String = "Q56"
    Friend Chug_NissJyugyo1_Range As String = "R56"
    Friend Chug_NissJyugyo2_Range As String = "S56"
    Friend Chug_NissJyugyo3_Range As String = "T56"
    Friend Chug_NissJyugyoKei_Range As String = "U56"

    ''' <summary>
    ''' Row 57, with the same thirteen columns as row 56.
    ''' </summary>
    Friend Chug_NissSyuteiRange_Array() As String = {"E", "57", _
                                              "F", "57", _
                                              "G", "57", _
                                              "H", "57", _
                                              "J", "57", _
                                              "L", "57", _
                                              "N", "57", _
                                              "P", "57", _
                                              "Q", "57", _
                                              "R", "57", _
                                              "S", "57", _
                                              "T", "57", _
                                              "U", "57"}
    Friend Chug_NissSyutei4_Range As String = "E57"
    Friend Chug_NissSyutei5_Range As String = "F57"
    Friend Chug_NissSyutei6_Range As String = "G57"
    Friend Chug_NissSyutei7_Range As String = "H57"
    Friend Chug_NissSyutei8_Range As String = "J57"
    Friend Chug_NissSyutei9_Range As String = "L57"
    Friend Chug_NissSyutei10_Range As String = "N57"
    Friend Chug_NissSyutei11_Range As String = "P57"
    Friend Chug_NissSyutei12_Range As String = "Q57"
    Friend Chug_NissSyutei1_Range As String = "R57"
    Friend Chug_NissSyutei2_Range As String = "S57"
    Friend Chug_NissSyutei3_Range As String = "T57"
    Friend Chug_NissSyuteiKei_Range As String = "U57"

    ''' <summary>
    ''' Row 58, with the same column list. Each array is loaded and rebuilt on its own, so its
    ''' columns can drift from the other three rows.
    ''' </summary>
    Friend Chug_NissKessekiRange_Array() As String = {"E", "58", _
                                              "F", "58", _
                                              "G", "58", _
                                              "H", "58", _
                                              "J", "58", _
                                              "L", "58", _
                                              "N", "58", _
                                              "P", "58", _
                                              "Q", "58", _
                                              "R", "58", _
                                              "S", "58", _
                                              "T", "58", _
                                              "U", "58"}
    Friend Chug_NissKesseki4_Range As String = "E58"
    Friend Chug_NissKesseki5_Range As String = "F58"
    Friend Chug_NissKesseki6_Range As String = "G58"
    Friend Chug_NissKesseki7_Range As String = "H58"
    Friend Chug_NissKesseki8_Range As String = "J58"
    Friend Chug_NissKesseki9_Range As String = "L58"
    Friend Chug_NissKesseki10_Range As String = "N58"
    Friend Chug_NissKesseki11_Range As String = "P58"
    Friend Chug_NissKesseki12_Range As String = "Q58"
    Friend Chug_NissKesseki1_Range As String = "R58"
    Friend Chug_NissKesseki2_Range As String = "S58"
    Friend Chug_NissKesseki3_Range As String = "T58"
    Friend Chug_NissKessekiKei_Range As String = "U58"

    ''' <summary>
    ''' Row 59, the last Chug Niss row.
    ''' </summary>
    Friend Chug_NissSyussekiRange_Array() As String = {"E", "59", _
                                              "F", "59", _
                                              "G", "59", _
                                              "H", "59", _
                                              "J", "59", _
                                              "L", "59", _
                                              "N", "59", _
                                              "P", "59", _
                                              "Q", "59", _
                                              "R", "59", _
                                              "S", "59", _
                                              "T", "59", _
                                              "U", "59"}
    Friend Chug_NissSyusseki4_Range As String = "E59"
    Friend Chug_NissSyusseki5_Range As String = "F59"
    Friend Chug_NissSyusseki6_Range As String = "G59"
    Friend Chug_NissSyusseki7_Range As String = "H59"
    Friend Chug_NissSyusseki8_Range As String = "J59"
    Friend Chug_NissSyusseki9_Range As String = "L59"
    Friend Chug_NissSyusseki10_Range As String = "N59"
    Friend Chug_NissSyusseki11_Range As String = "P59"
    Friend Chug_NissSyusseki12_Range As String = "Q59"
    Friend Chug_NissSyusseki1_Range As String = "R59"
    Friend Chug_NissSyusseki2_Range As String = "S59"
    Friend Chug_NissSyusseki3_Range As String = "T59"
    Friend Chug_NissSyussekiKei_Range As String = "U59"
    '*************************************************************************
    Friend Koug_KihonRange_Array() As String = {"B", "2", _
                                                "F", "2", _
                                                "H", "2", _
                                                "K", "2", _
                                                "P", "2", _
                                                "R", "2"}
    ''' <summary>
    ''' Identical defaults to the Chug header fields, but filled from a different settings line and
    ''' rebuilt by Koug_ArrayToRange.
    ''' </summary>
    Friend Koug_NenCell_Range As String = "B2"
    Friend Koug_GakkiCell_Range As String = "F2"
    Friend Koug_GaknenCell_Range As String = "H2"
    Friend Koug_KumiCell_Range As String = "K2"
    Friend Koug_SyubanCell_Range As String = "P2"
    Friend Koug_NameCell_Range As String = "R2"
    '*************************************************************************
    'Array名    ：Koug_KouRange_Array
    'Range      ：Koug_Kou_Range
    Friend Koug_KouRange_Array() As String = {"N", "5", _
                                              "N", "6", _
                                              "N", "7", _
                                              "N", "8", _
                                              "N", "9", _
                                              "N", "10", _
                                              "N", "11", _
                                              "N", "12", _
                                              "N", "13", _
                                              "N", "14"}
    ''' <summary>
    ''' Koug Kou matches Chug exactly by default, N5 to N14 in the same field order.
    ''' </summary>
    Friend Koug_KouKihon_Range As String = "N5"
    Friend Koug_KouKenko_Range As String = "N6"
    Friend Koug_KouJisyu_Range As String = "N7"
    Friend Koug_KouSekinin_Range As String = "N8"
    Friend Koug_KouSouikuhu_Range As String = "N9"
    Friend Koug_KouOmoiya_Range As String = "N10"
    Friend Koug_KouSeimei_Range As String = "N11"
    Friend Koug_KouKinrou_Range As String = "N12"
    Friend Koug_KouKousei_Range As String = "N13"
    Friend Koug_KouKoukyo_Range As String = "N14"
    ''' <summary>
    ''' Koug Toku has four pairs, N17 to N20, the same as Chug.
    ''' </summary>
    Friend Koug_TokuRange_Array() As String = {"N", "17", _
                                              "N", "18", _
                                              "N", "19", _
                                              "N", "20"}
    Friend Koug_Toku1_Range As String = "N17"
    Friend Koug_Toku2_Range As String = "N18"
    Friend Koug_Toku3_Range As String = "N19"
    Friend Koug_Toku4_Range As String = "N20"
    ''' <summary>
    ''' Koku, Sya, San, Rika, On and Zu sit on the same rows as in Chug, N24 to N48.
    ''' </summary>
    Friend Koug_KokuRange_Array() As String = {"N", "24", _
                                              "N", "25", _
                                              "N", "26", _
                                              "N", "27", _
                                              "N", "28"}
    Friend Koug_Koku1_Range As String = "N24"
    Friend Koug_Koku2_Range As String = "N25"
    Friend Koug_Koku3_Range As String = "N26"
    Friend Koug_Koku4_Range As String = "N27"
    Friend Koug_Koku5_Range As String = "N28"
    Friend Koug_SyaRange_Array() As String = {"N", "29", _
                                              "N", "30", _
                                              "N", "31", _
                                              "N", "32"}
    Friend Koug_Sya1_Range As String = "N29"
    Friend Koug_Sya2_Range As String = "N30"
    Friend Koug_Sya3_Range As String = "N31"
    Friend Koug_Sya4_Range As String = "N32"
    Friend Koug_SanRange_Array() As String = {"N", "33", _
                                          "N", "34", _
                                          "N", "35", _
                                          "N", "36"}
    Friend Koug_San1_Range As String = "N33"
    Friend Koug_San2_Range As String = "N34"
    Friend Koug_San3_Range As String = "N35"
    Friend Koug_San4_Range As String = "N36"
    Friend Koug_RikaRange_Array() As String = {"N", "37", _
                                            "N", "38", _
                                            "N", "39", _
                                            "N", "40"}
    Friend Koug_Rika1_Range As String = "N37"
    Friend Koug_Rika2_Range As String = "N38"
    Friend Koug_Rika3_Range As String = "N39"
    Friend Koug_Rika4_Range As String = "N40"
    Friend Koug_OnRange_Array() As String = {"N", "41", _
                                            "N", "42", _
                                            "N", "43", _
                                            "N", "44"}
    Friend Koug_On1_Range As String = "N41"
    Friend Koug_On2_Range As String = "N42"
    Friend Koug_On3_Range As String = "N43"
    Friend Koug_On4_Range As String = "N44"
    Friend Koug_ZuRange_Array() As String = {"N", "45", _
                                            "N", "46", _
                                            "N", "47", _
                                            "N", "48"}
    Friend Koug_Zu1_Range As String = "N45"
    Friend Koug_Zu2_Range As String = "N46"
    Friend Koug_Zu3_Range As String = "N47"
    Friend Koug_Zu4_Range As String = "N48"
    ''' <summary>
    ''' Kate exists only in the Koug group. It takes N49 to N52, which Chug gives to Tai, so Koug
    ''' Tai sits four rows lower. ReDimArray sizes it to upper bound 7, Koug_ArrayToRange builds
    ''' Kate1 to Kate4 from it, and its settings line comes between Zu and Tai.
    ''' </summary>
    Friend Koug_KateRange_Array() As String = {"N", "49", _
                                            "N", "50", _
                                            "N", "51", _
                                            "N", "52"}
    Friend Koug_Kate1_Range As String = "N49"
    Friend Koug_Kate2_Range As String = "N50"
    Friend Koug_Kate3_Range As String = "N51"
    Friend Koug_Kate4_Range As String = "N52"
    ''' <summary>
    ''' Koug Tai covers N53 to N56, four rows below Chug Tai.
    ''' </summary>
    Friend Koug_TaiRange_Array() As String = {"N", "53", _
                                           "N", "54", _
                                           "N", "55", _
                                           "N", "56"}
    Friend Koug_Tai1_Range As String = "N53"
    Friend Koug_Tai2_Range As String = "N54"
    Friend Koug_Tai3_Range As String = "N55"
    Friend Koug_Tai4_Range As String = "N56"
    ''' <summary>
    ''' Column Q at rows 6, 18, 30 and 41. The third and fourth pairs sit one and two rows lower
    ''' than their Chug counterparts at 29 and 39.
    ''' </summary>
    Friend Koug_ShokenRange_Array() As String = {"Q", "6", _
                                           "Q", "18", _
                                           "Q", "30", _
                                           "Q", "41"}
    Friend Koug_KouShoken_Range As String = "Q6"
    Friend Koug_TokuShoken_Range As String = "Q18"
    Friend Koug_SougouShoken_Range As String = "Q30"
    Friend Koug_GakuShoken_Range As String = "Q41"
    ''' <summary>
    ''' The Koug Niss rows are 60 to 63, four rows below the Chug ones, the same offset as Tai. The
    ''' columns are the Chug list, E to U.
    ''' </summary>
    Friend Koug_NissJyugyoRange_Array() As String = {"E", "60", _
                                                "F", "60", _
                                                "G", "60", _
                                                "H", "60", _
                                                "J", "60", _
                                                "L", "60", _
                                                "N", "60", _
                                                "P", "60", _
                                                "Q", "60", _
                                                "R", "60", _
                                                "S", "60", _
                                                "T", "60", _
                                                "U", "60"}
    ''' <summary>
    ''' Pair 0, "E" and "60", gives month 4. Pair 9, "R" and "60", gives month 1.
    ''' </summary>
    Friend Koug_NissJyugyo4_Range As String = "E60"
    Friend Koug_NissJyugyo5_Range As String = "F60"
    Friend Koug_NissJyugyo6_Range As String = "G60"
    Friend Koug_NissJyugyo7_Range As String = "H60"
    Friend Koug_NissJyugyo8_Range As String = "J60"
    Friend Koug_NissJyugyo9_Range As String = "L60"
    Friend Koug_NissJyugyo10_Range As String = "N60"
    Friend Koug_NissJyugyo11_Range As String = "P60"
    Friend Koug_NissJyugyo12_Range As String = "Q60"
    Friend Koug_NissJyugyo1_Range As String = "R60"
    Friend Koug_NissJyugyo2_Range As String = "S60"
    Friend Koug_NissJyugyo3_Range As String = "T60"
    Friend Koug_NissJyugyoKei_Range As String = "U60"

    ''' <summary>
    ''' Row 61, one below the Jyugyo row, with the same columns.
    ''' </summary>
    Friend Koug_NissSyuteiRange_Array() As String = {"E", "61", _
                                              "F", "61", _
                                              "G", "61", _
                                              "H", "61", _
                                              "J", "61", _
                                              "L", "61", _
                                              "N", "61", _
                                              "P", "61", _
                                              "Q", "61", _
                                              "R", "61", _
                                              "S", "61", _
                                              "T", "61", _
                                              "U", "61"}
    Friend Koug_NissSyutei4_Range As String = "E61"
    Friend Koug_NissSyutei5_Range As String = "F61"
    Friend Koug_NissSyutei6_Range As String = "G61"
    Friend Koug_NissSyutei7_Range As String = "H61"
    Friend Koug_NissSyutei8_Range As String = "J61"
    Friend Koug_NissSyutei9_Range As String = "L61"
    Friend Koug_NissSyutei10_Range As String = "N61"
    Friend Koug_NissSyutei11_Range As String = "P61"
    Friend Koug_NissSyutei12_Range As String = "Q61"
    Friend Koug_NissSyutei1_Range As String = "R61"
    Friend Koug_NissSyutei2_Range As String = "S61"
    Friend Koug_NissSyutei3_Range As String = "T61"
    Friend Koug_NissSyuteiKei_Range As String = "U61"

    ''' <summary>
    ''' Row 62, the same column list again.
    ''' </summary>
    Friend Koug_NissKessekiRange_Array() As String = {"E", "62", _
                                              "F", "62", _
                                              "G", "62", _
                                              "H", "62", _
                                              "J", "62", _
                                              "L", "62", _
                                              "N", "62", _
                                              "P", "62", _
                                              "Q", "62", _
                                              "R", "62", _
                                              "S", "62", _
                                              "T", "62", _
                                              "U", "62"}
    Friend Koug_NissKesseki4_Range As String = "E62"
    Friend Koug_NissKesseki5_Range As String = "F62"
    Friend Koug_NissKesseki6_Range As String = "G62"
    Friend Koug_NissKesseki7_Range As String = "H62"
    Friend Koug_NissKesseki8_Range As String = "J62"
    Friend Koug_NissKesseki9_Range As String = "L62"
    Friend Koug_NissKesseki10_Range As String = "N62"
    Friend Koug_NissKesseki11_Range As String = "P62"
    Friend Koug_NissKesseki12_Range As String = "Q62"
    Friend Koug_NissKesseki1_Range As String = "R62"
    Friend Koug_NissKesseki2_Range As String = "S62"
    Friend Koug_NissKesseki3_Range As String = "T62"
    Friend Koug_NissKessekiKei_Range As String = "U62"

    ''' <summary>
    ''' Row 63, the last Koug Niss row and the last address field in this module.
    ''' </summary>
    Friend Koug_NissSyussekiRange_Array() As String = {"E", "63", _
                                              "F", "63", _
                                              "G", "63", _
                                              "H", "63", _
                                              "J", "63", _
                                              "L", "63", _
                                              "N", "63", _
                                              "P", "63", _
                                              "Q", "63", _
                                              "R", "63", _
                                              "S", "63", _
                                              "T", "63", _
                                              "U", "63"}
    Friend Koug_NissSyusseki4_Range As String = "E63"
    Friend Koug_NissSyusseki5_Range As String = "F63"
    Friend Koug_NissSyusseki6_Range As String = "G63"
    Friend Koug_NissSyusseki7_Range As String = "H63"
    Friend Koug_NissSyusseki8_Range As String = "J63"
    Friend Koug_NissSyusseki9_Range As String = "L63"
    Friend Koug_NissSyusseki10_Range As String = "N63"
    Friend Koug_NissSyusseki11_Range As String = "P63"
    Friend Koug_NissSyusseki12_Range As String = "Q63"
    Friend Koug_NissSyusseki1_Range As String = "R63"
    Friend Koug_NissSyusseki2_Range As String = "S63"
    Friend Koug_NissSyusseki3_Range As String = "T63"
    Friend Koug_NissSyussekiKei_Range As String = "U63"
    '*************************************************************************
    Friend Sub ReDimArray()
        'Arrayの再定義
        ReDim Preserve Teig_KihonRange_Array(11)
        ' Each ReDim Preserve in ReDimArray allocates a new array with upper bound N, that is N+1
        ' elements, copies as many old elements as fit, and assigns it back to the field. Against
        ' the declared values every size already matches, so nothing changes. Against arrays
        ' loaded from the settings file it cuts extra fields and pads short ones with Nothing. For
        ' example, a ten-field Kihon line grows to twelve elements, and Teig_NameCell_Range then
        ' becomes Nothing + Nothing, an empty string.
        ReDim Preserve Teig_KouRange_Array(19)
        ' Upper bound 5 means six elements, the three Toku pairs that Teig_ArrayToRange reads.
        ReDim Preserve Teig_TokuRange_Array(5)
        ReDim Preserve Teig_KokuRange_Array(9)
        ReDim Preserve Teig_SanRange_Array(7)
        ReDim Preserve Teig_SeiRange_Array(5)
        ReDim Preserve Teig_OnRange_Array(7)
        ReDim Preserve Teig_ZuRange_Array(7)
        ReDim Preserve Teig_TaiRange_Array(5)
        ReDim Preserve Teig_ShokenRange_Array(5)
        ' Upper bound 25 means twenty-six elements: thirteen pairs for twelve months plus Kei.
        ' Index 25 is the highest one any ArrayToRange reads.
        ReDim Preserve Teig_NissJyugyoRange_Array(25)
        ReDim Preserve Teig_NissSyuteiRange_Array(25)
        ReDim Preserve Teig_NissKessekiRange_Array(25)
        ReDim Preserve Teig_NissSyussekiRange_Array(25)
        ' The Chug arrays follow. Their bounds differ from the Teig ones wherever the Chug layout
        ' has more pairs.
        ReDim Preserve Chug_KihonRange_Array(11)

        ReDim Preserve Chug_KouRange_Array(19)
        ' Upper bound 7 here against 5 for Teig Toku, because the Chug layout has a fourth Toku
        ' cell.
        ReDim Preserve Chug_TokuRange_Array(7)
        ReDim Preserve Chug_KokuRange_Array(9)
        ReDim Preserve Chug_SyaRange_Array(7)
        ReDim Preserve Chug_SanRange_Array(7)
        ReDim Preserve Chug_RikaRange_Array(7)
        ReDim Preserve Chug_OnRange_Array(7)
        ReDim Preserve Chug_ZuRange_Array(7)
        ReDim Preserve Chug_TaiRange_Array(7)
        ' Chug Shoken keeps eight elements, for the Kou, Toku, Sougou and Gaku pairs.
        ReDim Preserve Chug_ShokenRange_Array(7)
        ReDim Preserve Chug_NissJyugyoRange_Array(25)
        ReDim Preserve Chug_NissSyuteiRange_Array(25)
        ReDim Preserve Chug_NissKessekiRange_Array(25)
        ReDim Preserve Chug_NissSyussekiRange_Array(25)

        ' The Koug bounds match the Chug ones, plus one extra line for Kate. The order of these
        ' statements has no effect because each resizes a different field.
        ReDim Preserve Koug_KihonRange_Array(11)
        ReDim Preserve Koug_KouRange_Array(19)
        ReDim Preserve Koug_TokuRange_Array(7)
        ReDim Preserve Koug_KokuRange_Array(9)
        ReDim Preserve Koug_SyaRange_Array(7)
        ReDim Preserve Koug_SanRange_Array(7)
        ReDim Preserve Koug_RikaRange_Array(7)
        ReDim Preserve Koug_OnRange_Array(7)
        ReDim Preserve Koug_ZuRange_Array(7)
        ' Upper bound 7 gives the four Kate pairs that Koug_ArrayToRange reads.
        ReDim Preserve Koug_KateRange_Array(7)
        ReDim Preserve Koug_TaiRange_Array(7)
        ReDim Preserve Koug_ShokenRange_Array(7)
        ReDim Preserve Koug_NissJyugyoRange_Array(25)
        ReDim Preserve Koug_NissSyuteiRange_Array(25)
        ReDim Preserve Koug_NissKessekiRange_Array(25)
        ReDim Preserve Koug_NissSyussekiRange_Array(25)
    End Sub
    ''' <summary>
    ''' Sets every Teig address string by joining pair k of its array: the column text at index 2k
    ''' and the row text at index 2k+1. The + operator concatenates two String operands rather than
    ''' adding them, so "O" and "10" give "O10". No character is checked, so swapped or padded
    ''' values pass straight into the address. The indices are fixed, so each array must be at least
    ''' as long as ReDimArray makes it. Otherwise IndexOutOfRangeException ends the method with
    ''' earlier fields updated and later ones unchanged.
    ''' </summary>
    Friend Sub Teig_ArrayToRange()
        ' The Kihon pairs map in array order to Nen, Gakki, Gaknen, Kumi, Syuban and Name. With
        ' the declared array, pair 0 is "B" and "2", so Teig_NenCell_Range stays "B2".
        Teig_NenCell_Range = Teig_KihonRange_Array(0) + Teig_KihonRange_Array(1)
        Teig_GakkiCell_Range = Teig_KihonRange_Array(2) + Teig_KihonRange_Array(3)
        Teig_GaknenCell_Range = Teig_KihonRange_Array(4) + Teig_KihonRange_Array(5)
        Teig_KumiCell_Range = Teig_KihonRange_Array(6) + Teig_KihonRange_Array(7)
        Teig_SyubanCell_Range = Teig_KihonRange_Array(8) + Teig_KihonRange_Array(9)
        Teig_NameCell_Range = Teig_KihonRange_Array(10) + Teig_KihonRange_Array(11)

        ' Kou pairs 0 to 9 map in order to Kihon, Kenko, Jisyu, Sekinin, Souikuhu, Omoiya, Seimei,
        ' Kinrou, Kousei and Koukyo. A settings line must list the cells in that order, because
        ' only position decides which field a pair feeds.
        Teig_KouKihon_Range = Teig_KouRange_Array(0) + Teig_KouRange_Array(1)
        Teig_KouKenko_Range = Teig_KouRange_Array(2) + Teig_KouRange_Array(3)
        Teig_KouJisyu_Range = Teig_KouRange_Array(4) + Teig_KouRange_Array(5)
        Teig_KouSekinin_Range = Teig_KouRange_Array(6) + Teig_KouRange_Array(7)
        Teig_KouSouikuhu_Range = Teig_KouRange_Array(8) + Teig_KouRange_Array(9)
        Teig_KouOmoiya_Range = Teig_KouRange_Array(10) + Teig_KouRange_Array(11)
        Teig_KouSeimei_Range = Teig_KouRange_Array(12) + Teig_KouRange_Array(13)
        Teig_KouKinrou_Range = Teig_KouRange_Array(14) + Teig_KouRange_Array(15)
        Teig_KouKousei_Range = Teig_KouRange_Array(16) + Teig_KouRange_Array(17)
        Teig_KouKoukyo_Range = Teig_KouRange_Array(18) + Teig_KouRange_Array(19)
        ' Only three Toku pairs are read for Teig, indices 0 to 5. Any extra pair in a longer
        ' loaded array is ignored here.
        Teig_Toku1_Range = Teig_TokuRange_Array(0) + Teig_TokuRange_Array(1)
        Teig_Toku2_Range = Teig_TokuRange_Array(2) + Teig_TokuRange_Array(3)
        Teig_Toku3_Range = Teig_TokuRange_Array(4) + Teig_TokuRange_Array(5)
        ' The Koku, San, Sei, On, Zu and Tai blocks each start from index 0 of their own array.
        ' Teig_San1_Range therefore reads Teig_SanRange_Array at 0 and 1, not a continuation of
        ' the Koku indices.
        Teig_Koku1_Range = Teig_KokuRange_Array(0) + Teig_KokuRange_Array(1)
        Teig_Koku2_Range = Teig_KokuRange_Array(2) + Teig_KokuRange_Array(3)
        Teig_Koku3_Range = Teig_KokuRange_Array(4) + Teig_KokuRange_Array(5)
        Teig_Koku4_Range = Teig_KokuRange_Array(6) + Teig_KokuRange_Array(7)
        Teig_Koku5_Range = Teig_KokuRange_Array(8) + Teig_KokuRange_Array(9)
        Teig_San1_Range = Teig_SanRange_Array(0) + Teig_SanRange_Array(1)
        Teig_San2_Range = Teig_SanRange_Array(2) + Teig_SanRange_Array(3)
        Teig_San3_Range = Teig_SanRange_Array(4) + Teig_SanRange_Array(5)
        Teig_San4_Range = Teig_SanRange_Array(6) + Teig_SanRange_Array(7)
        ' Sei is read only here: three pairs, indices 0 to 5. The Chug and Koug rebuilds have no
        ' Sei step.
        Teig_Sei1_Range = Teig_SeiRange_Array(0) + Teig_SeiRange_Array(1)
        Teig_Sei2_Range = Teig_SeiRange_Array(2) + Teig_SeiRange_Array(3)
        Teig_Sei3_Range = Teig_SeiRange_Array(4) + Teig_SeiRange_Array(5)
        Teig_On1_Range = Teig_OnRange_Array(0) + Teig_OnRange_Array(1)
        Teig_On2_Range = Teig_OnRange_Array(2) + Teig_OnRange_Array(3)
        Teig_On3_Range = Teig_OnRange_Array(4) + Teig_OnRange_Array(5)
        Teig_On4_Range = Teig_OnRange_Array(6) + Teig_OnRange_Array(7)
        Teig_Zu1_Range = Teig_ZuRange_Array(0) + Teig_ZuRange_Array(1)
        Teig_Zu2_Range = Teig_ZuRange_Array(2) + Teig_ZuRange_Array(3)
        Teig_Zu3_Range = Teig_ZuRange_Array(4) + Teig_ZuRange_Array(5)
        Teig_Zu4_Range = Teig_ZuRange_Array(6) + Teig_ZuRange_Array(7)
        ' Teig Tai stops at Tai3, indices 4 and 5. A fourth pair in a loaded Teig Tai array is
        ' never joined.
        Teig_Tai1_Range = Teig_TaiRange_Array(0) + Teig_TaiRange_Array(1)
        Teig_Tai2_Range = Teig_TaiRange_Array(2) + Teig_TaiRange_Array(3)
        Teig_Tai3_Range = Teig_TaiRange_Array(4) + Teig_TaiRange_Array(5)
        ' Shoken pair 0 feeds Kou, pair 1 Toku and pair 2 Gaku, giving R6, R19 and R32 with the
        ' declared array.
        Teig_KouShoken_Range = Teig_ShokenRange_Array(0) + Teig_ShokenRange_Array(1)
        Teig_TokuShoken_Range = Teig_ShokenRange_Array(2) + Teig_ShokenRange_Array(3)
        Teig_GakuShoken_Range = Teig_ShokenRange_Array(4) + Teig_ShokenRange_Array(5)

        ' Pair k, at indices 2k and 2k+1, is month k+4 for k up to 8 (month 12), then months 1 to 3.
        ' Pair 12, at indices 24 and 25, is Kei.
        Teig_NissJyugyo4_Range = Teig_NissJyugyoRange_Array(0) + Teig_NissJyugyoRange_Array(1)
        Teig_NissJyugyo5_Range = Teig_NissJyugyoRange_Array(2) + Teig_NissJyugyoRange_Array(3)
        Teig_NissJyugyo6_Range = Teig_NissJyugyoRange_Array(4) + Teig_NissJyugyoRange_Array(5)
        Teig_NissJyugyo7_Range = Teig_NissJyugyoRange_Array(6) + Teig_NissJyugyoRange_Array(7)
        Teig_NissJyugyo8_Range = Teig_NissJyugyoRange_Array(8) + Teig_NissJyugyoRange_Array(9)
        Teig_NissJyugyo9_Range = Teig_NissJyugyoRange_Array(10) + Teig_NissJyugyoRange_Array(11)
        Teig_NissJyugyo10_Range = Teig_NissJyugyoRange_Array(12) + Teig_NissJyugyoRange_Array(13)
        Teig_NissJyugyo11_Range = Teig_NissJyugyoRange_Array(14) + Teig_NissJyugyoRange_Array(15)
        Teig_NissJyugyo12_Range = Teig_NissJyugyoRange_Array(16) + Teig_NissJyugyoRange_Array(17)
        Teig_NissJyugyo1_Range = Teig_NissJyugyoRange_Array(18) + Teig_NissJyugyoRange_Array(19)
        Teig_NissJyugyo2_Range = Teig_NissJyugyoRange_Array(20) + Teig_NissJyugyoRange_Array(21)
        Teig_NissJyugyo3_Range = Teig_NissJyugyoRange_Array(22) + Teig_NissJyugyoRange_Array(23)
        Teig_NissJyugyoKei_Range = Teig_NissJyugyoRange_Array(24) + Teig_NissJyugyoRange_Array(25)

        ' Syutei follows the Jyugyo mapping. Pair 9, indices 18 and 19, builds
        ' Teig_NissSyutei1_Range, which is "S50" with the declared array.
        Teig_NissSyutei4_Range = Teig_NissSyuteiRange_Array(0) + Teig_NissSyuteiRange_Array(1)
        Teig_NissSyutei5_Range = Teig_NissSyuteiRange_Array(2) + Teig_NissSyuteiRange_Array(3)
        Teig_NissSyutei6_Range = Teig_NissSyuteiRange_Array(4) + Teig_NissSyuteiRange_Array(5)
        Teig_NissSyutei7_Range = Teig_NissSyuteiRange_Array(6) + Teig_NissSyuteiRange_Array(7)
        Teig_NissSyutei8_Range = Teig_NissSyuteiRange_Array(8) + Teig_NissSyuteiRange_Array(9)
        Teig_NissSyutei9_Range = Teig_NissSyuteiRange_Array(10) + Teig_NissSyuteiRange_Array(11)
        Teig_NissSyutei10_Range = Teig_NissSyuteiRange_Array(12) + Teig_NissSyuteiRange_Array(13)
        Teig_NissSyutei11_Range = Teig_NissSyuteiRange_Array(14) + Teig_NissSyuteiRange_Array(15)
        Teig_NissSyutei12_Range = Teig_NissSyuteiRange_Array(16) + Teig_NissSyuteiRange_Array(17)
        Teig_NissSyutei1_Range = Teig_NissSyuteiRange_Array(18) + Teig_NissSyuteiRange_Array(19)
        Teig_NissSyutei2_Range = Teig_NissSyuteiRange_Array(20) + Teig_NissSyuteiRange_Array(21)
        Teig_NissSyutei3_Range = Teig_NissSyuteiRange_Array(22) + Teig_NissSyuteiRange_Array(23)
        Teig_NissSyuteiKei_Range = Teig_NissSyuteiRange_Array(24) + Teig_NissSyuteiRange_Array(25)

        ' In the Kesseki row, pair 12 at indices 24 and 25 builds Teig_NissKessekiKei_Range, "V51"
        ' with the declared array.
        Teig_NissKesseki4_Range = Teig_NissKessekiRange_Array(0) + Teig_NissKessekiRange_Array(1)
        Teig_NissKesseki5_Range = Teig_NissKessekiRange_Array(2) + Teig_NissKessekiRange_Array(3)
        Teig_NissKesseki6_Range = Teig_NissKessekiRange_Array(4) + Teig_NissKessekiRange_Array(5)
        Teig_NissKesseki7_Range = Teig_NissKessekiRange_Array(6) + Teig_NissKessekiRange_Array(7)
        Teig_NissKesseki8_Range = Teig_NissKessekiRange_Array(8) + Teig_NissKessekiRange_Array(9)
        Teig_NissKesseki9_Range = Teig_NissKessekiRange_Array(10) + Teig_NissKessekiRange_Array(11)
        Teig_NissKesseki10_Range = Teig_NissKessekiRange_Array(12) + Teig_NissKessekiRange_Array(13)
        Teig_NissKesseki11_Range = Teig_NissKessekiRange_Array(14) + Teig_NissKessekiRange_Array(15)
        Teig_NissKesseki12_Range = Teig_NissKessekiRange_Array(16) + Teig_NissKessekiRange_Array(17)
        Teig_NissKesseki1_Range = Teig_NissKessekiRange_Array(18) + Teig_NissKessekiRange_Array(19)
        Teig_NissKesseki2_Range = Teig_NissKessekiRange_Array(20) + Teig_NissKessekiRange_Array(21)
        Teig_NissKesseki3_Range = Teig_NissKessekiRange_Array(22) + Teig_NissKessekiRange_Array(23)
        Teig_NissKessekiKei_Range = Teig_NissKessekiRange_Array(24) + Teig_NissKessekiRange_Array(25)

        ' Syusseki is the last block this method sets. Pair 0 gives Teig_NissSyusseki4_Range,
        ' "F52" by default.
        Teig_NissSyusseki4_Range = Teig_NissSyussekiRange_Array(0) + Teig_NissSyussekiRange_Array(1)
        Teig_NissSyusseki5_Range = Teig_NissSyussekiRange_Array(2) + Teig_NissSyussekiRange_Array(3)
        Teig_NissSyusseki6_Range = Teig_NissSyussekiRange_Array(4) + Teig_NissSyussekiRange_Array(5)
        Teig_NissSyusseki7_Range = Teig_NissSyussekiRange_Array(6) + Teig_NissSyussekiRange_Array(7)
        Teig_NissSyusseki8_Range = Teig_NissSyussekiRange_Array(8) + Teig_NissSyussekiRange_Array(9)
        Teig_NissSyusseki9_Range = Teig_NissSyussekiRange_Array(10) + Teig_NissSyussekiRange_Array(11)
        Teig_NissSyusseki10_Range = Teig_NissSyussekiRange_Array(12) + Teig_NissSyussekiRange_Array(13)
        Teig_NissSyusseki11_Range = Teig_NissSyussekiRange_Array(14) + Teig_NissSyussekiRange_Array(15)
        Teig_NissSyusseki12_Range = Teig_NissSyussekiRange_Array(16) + Teig_NissSyussekiRange_Array(17)
        Teig_NissSyusseki1_Range = Teig_NissSyussekiRange_Array(18) + Teig_NissSyussekiRange_Array(19)
        Teig_NissSyusseki2_Range = Teig_NissSyussekiRange_Array(20) + Teig_NissSyussekiRange_Array(21)
        Teig_NissSyusseki3_Range = Teig_NissSyussekiRange_Array(22) + Teig_NissSyussekiRange_Array(23)
        Teig_NissSyussekiKei_Range = Teig_NissSyussekiRange_Array(24) + Teig_NissSyussekiRange_Array(25)
    End Sub
    ''' <summary>
    ''' Uses the same joining rule as Teig_ArrayToRange, applied to the Chug arrays, but the shape
    ''' differs: Toku, Tai and Shoken have four pairs, Sya and Rika exist, and Sei does not. The
    ''' highest fixed index is 25 for the Niss arrays and 7 for Toku, Sya, San, Rika, On, Zu, Tai
    ''' and Shoken.
    ''' </summary>
    Friend Sub Chug_ArrayToRange()
        ' The header pairs use the same Nen-to-Name order as the Teig ones. The declared values
        ' give B2, F2, H2, K2, P2 and R2.
        Chug_NenCell_Range = Chug_KihonRange_Array(0) + Chug_KihonRange_Array(1)
        Chug_GakkiCell_Range = Chug_KihonRange_Array(2) + Chug_KihonRange_Array(3)
        Chug_GaknenCell_Range = Chug_KihonRange_Array(4) + Chug_KihonRange_Array(5)
        Chug_KumiCell_Range = Chug_KihonRange_Array(6) + Chug_KihonRange_Array(7)
        Chug_SyubanCell_Range = Chug_KihonRange_Array(8) + Chug_KihonRange_Array(9)
        Chug_NameCell_Range = Chug_KihonRange_Array(10) + Chug_KihonRange_Array(11)

        ' The Kou pairs feed the same ten fields in the same order as for Teig. The declared
        ' values give N5 through N14.
        Chug_KouKihon_Range = Chug_KouRange_Array(0) + Chug_KouRange_Array(1)
        Chug_KouKenko_Range = Chug_KouRange_Array(2) + Chug_KouRange_Array(3)
        Chug_KouJisyu_Range = Chug_KouRange_Array(4) + Chug_KouRange_Array(5)
        Chug_KouSekinin_Range = Chug_KouRange_Array(6) + Chug_KouRange_Array(7)
        Chug_KouSouikuhu_Range = Chug_KouRange_Array(8) + Chug_KouRange_Array(9)
        Chug_KouOmoiya_Range = Chug_KouRange_Array(10) + Chug_KouRange_Array(11)
        Chug_KouSeimei_Range = Chug_KouRange_Array(12) + Chug_KouRange_Array(13)
        Chug_KouKinrou_Range = Chug_KouRange_Array(14) + Chug_KouRange_Array(15)
        Chug_KouKousei_Range = Chug_KouRange_Array(16) + Chug_KouRange_Array(17)
        Chug_KouKoukyo_Range = Chug_KouRange_Array(18) + Chug_KouRange_Array(19)

        ' Toku4 reads indices 6 and 7, a pair the Teig group does not have; it is "N" and "20" by
        ' default.
        Chug_Toku1_Range = Chug_TokuRange_Array(0) + Chug_TokuRange_Array(1)
        Chug_Toku2_Range = Chug_TokuRange_Array(2) + Chug_TokuRange_Array(3)
        Chug_Toku3_Range = Chug_TokuRange_Array(4) + Chug_TokuRange_Array(5)
        Chug_Toku4_Range = Chug_TokuRange_Array(6) + Chug_TokuRange_Array(7)

        Chug_Koku1_Range = Chug_KokuRange_Array(0) + Chug_KokuRange_Array(1)
        Chug_Koku2_Range = Chug_KokuRange_Array(2) + Chug_KokuRange_Array(3)
        Chug_Koku3_Range = Chug_KokuRange_Array(4) + Chug_KokuRange_Array(5)
        Chug_Koku4_Range = Chug_KokuRange_Array(6) + Chug_KokuRange_Array(7)
        Chug_Koku5_Range = Chug_KokuRange_Array(8) + Chug_KokuRange_Array(9)
        ' Sya and Rika are built only for Chug and Koug: four pairs each, N29 to N32 and N37 to
        ' N40 by default.
        Chug_Sya1_Range = Chug_SyaRange_Array(0) + Chug_SyaRange_Array(1)
        Chug_Sya2_Range = Chug_SyaRange_Array(2) + Chug_SyaRange_Array(3)
        Chug_Sya3_Range = Chug_SyaRange_Array(4) + Chug_SyaRange_Array(5)
        Chug_Sya4_Range = Chug_SyaRange_Array(6) + Chug_SyaRange_Array(7)
        Chug_San1_Range = Chug_SanRange_Array(0) + Chug_SanRange_Array(1)
        Chug_San2_Range = Chug_SanRange_Array(2) + Chug_SanRange_Array(3)
        Chug_San3_Range = Chug_SanRange_Array(4) + Chug_SanRange_Array(5)
        Chug_San4_Range = Chug_SanRange_Array(6) + Chug_SanRange_Array(7)
        ' Rika1 reads index 0 of the Rika array, not a position after San. Each block is
        ' self-contained.
        Chug_Rika1_Range = Chug_RikaRange_Array(0) + Chug_RikaRange_Array(1)
        Chug_Rika2_Range = Chug_RikaRange_Array(2) + Chug_RikaRange_Array(3)
        Chug_Rika3_Range = Chug_RikaRange_Array(4) + Chug_RikaRange_Array(5)
        Chug_Rika4_Range = Chug_RikaRange_Array(6) + Chug_RikaRange_Array(7)
        Chug_On1_Range = Chug_OnRange_Array(0) + Chug_OnRange_Array(1)
        Chug_On2_Range = Chug_OnRange_Array(2) + Chug_OnRange_Array(3)
        Chug_On3_Range = Chug_OnRange_Array(4) + Chug_OnRange_Array(5)
        Chug_On4_Range = Chug_OnRange_Array(6) + Chug_OnRange_Array(7)
        Chug_Zu1_Range = Chug_ZuRange_Array(0) + Chug_ZuRange_Array(1)
        Chug_Zu2_Range = Chug_ZuRange_Array(2) + Chug_ZuRange_Array(3)
        Chug_Zu3_Range = Chug_ZuRange_Array(4) + Chug_ZuRange_Array(5)
        Chug_Zu4_Range = Chug_ZuRange_Array(6) + Chug_ZuRange_Array(7)
        ' Tai reads four pairs here against three for Teig. Chug_Tai4_Range comes from indices 6
        ' and 7, "N52" by default.
        Chug_Tai1_Range = Chug_TaiRange_Array(0) + Chug_TaiRange_Array(1)
        Chug_Tai2_Range = Chug_TaiRange_Array(2) + Chug_TaiRange_Array(3)
        Chug_Tai3_Range = Chug_TaiRange_Array(4) + Chug_TaiRange_Array(5)
        Chug_Tai4_Range = Chug_TaiRange_Array(6) + Chug_TaiRange_Array(7)
        ' Shoken pair 2 feeds Sougou and pair 3 Gaku, whereas in Teig pair 2 is Gaku. With the
        ' declared array these give Q29 and Q39.
        Chug_KouShoken_Range = Chug_ShokenRange_Array(0) + Chug_ShokenRange_Array(1)
        Chug_TokuShoken_Range = Chug_ShokenRange_Array(2) + Chug_ShokenRange_Array(3)
        Chug_SougouShoken_Range = Chug_ShokenRange_Array(4) + Chug_ShokenRange_Array(5)
        Chug_GakuShoken_Range = Chug_ShokenRange_Array(6) + Chug_ShokenRange_Array(7)

        ' Pairs 0 to 12 are months 4 to 3 and Kei, the same mapping as for the Teig attendance rows.
        Chug_NissJyugyo4_Range = Chug_NissJyugyoRange_Array(0) + Chug_NissJyugyoRange_Array(1)
        Chug_NissJyugyo5_Range = Chug_NissJyugyoRange_Array(2) + Chug_NissJyugyoRange_Array(3)
        Chug_NissJyugyo6_Range = Chug_NissJyugyoRange_Array(4) + Chug_NissJyugyoRange_Array(5)
        Chug_NissJyugyo7_Range = Chug_NissJyugyoRange_Array(6) + Chug_NissJyugyoRange_Array(7)
        Chug_NissJyugyo8_Range = Chug_NissJyugyoRange_Array(8) + Chug_NissJyugyoRange_Array(9)
        Chug_NissJyugyo9_Range = Chug_NissJyugyoRange_Array(10) + Chug_NissJyugyoRange_Array(11)
        Chug_NissJyugyo10_Range = Chug_NissJyugyoRange_Array(12) + Chug_NissJyugyoRange_Array(13)
        Chug_NissJyugyo11_Range = Chug_NissJyugyoRange_Array(14) + Chug_NissJyugyoRange_Array(15)
        Chug_NissJyugyo12_Range = Chug_NissJyugyoRange_Array(16) + Chug_NissJyugyoRange_Array(17)
        Chug_NissJyugyo1_Range = Chug_NissJyugyoRange_Array(18) + Chug_NissJyugyoRange_Array(19)
        Chug_NissJyugyo2_Range = Chug_NissJyugyoRange_Array(20) + Chug_NissJyugyoRange_Array(21)
        Chug_NissJyugyo3_Range = Chug_NissJyugyoRange_Array(22) + Chug_NissJyugyoRange_Array(23)
        Chug_NissJyugyoKei_Range = Chug_NissJyugyoRange_Array(24) + Chug_NissJyugyoRange_Array(25)

        ' In the Syutei row, pair 12 at indices 24 and 25 builds Chug_NissSyuteiKei_Range: "U57"
        ' by default, one column left of the Teig Kei column.
        Chug_NissSyutei4_Range = Chug_NissSyuteiRange_Array(0) + Chug_NissSyuteiRange_Array(1)
        Chug_NissSyutei5_Range = Chug_NissSyuteiRange_Array(2) + Chug_NissSyuteiRange_Array(3)
        Chug_NissSyutei6_Range = Chug_NissSyuteiRange_Array(4) + Chug_NissSyuteiRange_Array(5)
        Chug_NissSyutei7_Range = Chug_NissSyuteiRange_Array(6) + Chug_NissSyuteiRange_Array(7)
        Chug_NissSyutei8_Range = Chug_NissSyuteiRange_Array(8) + Chug_NissSyuteiRange_Array(9)
        Chug_NissSyutei9_Range = Chug_NissSyuteiRange_Array(10) + Chug_NissSyuteiRange_Array(11)
        Chug_NissSyutei10_Range = Chug_NissSyuteiRange_Array(12) + Chug_NissSyuteiRange_Array(13)
        Chug_NissSyutei11_Range = Chug_NissSyuteiRange_Array(14) + Chug_NissSyuteiRange_Array(15)
        Chug_NissSyutei12_Range = Chug_NissSyuteiRange_Array(16) + Chug_NissSyuteiRange_Array(17)
        Chug_NissSyutei1_Range = Chug_NissSyuteiRange_Array(18) + Chug_NissSyuteiRange_Array(19)
        Chug_NissSyutei2_Range = Chug_NissSyuteiRange_Array(20) + Chug_NissSyuteiRange_Array(21)
        Chug_NissSyutei3_Range = Chug_NissSyuteiRange_Array(22) + Chug_NissSyuteiRange_Array(23)
        Chug_NissSyuteiKei_Range = Chug_NissSyuteiRange_Array(24) + Chug_NissSyuteiRange_Array(25)

        ' In the Kesseki row, pair 4 at indices 8 and 9 builds Chug_NissKesseki8_Range, "J58" by
        ' default.
        Chug_NissKesseki4_Range = Chug_NissKessekiRange_Array(0) + Chug_NissKessekiRange_Array(1)
        Chug_NissKesseki5_Range = Chug_NissKessekiRange_Array(2) + Chug_NissKessekiRange_Array(3)
        Chug_NissKesseki6_Range = Chug_NissKessekiRange_Array(4) + Chug_NissKessekiRange_Array(5)
        Chug_NissKesseki7_Range = Chug_NissKessekiRange_Array(6) + Chug_NissKessekiRange_Array(7)
        Chug_NissKesseki8_Range = Chug_NissKessekiRange_Array(8) + Chug_NissKessekiRange_Array(9)
        Chug_NissKesseki9_Range = Chug_NissKessekiRange_Array(10) + Chug_NissKessekiRange_Array(11)
        Chug_NissKesseki10_Range = Chug_NissKessekiRange_Array(12) + Chug_NissKessekiRange_Array(13)
        Chug_NissKesseki11_Range = Chug_NissKessekiRange_Array(14) + Chug_NissKessekiRange_Array(15)
        Chug_NissKesseki12_Range = Chug_NissKessekiRange_Array(16) + Chug_NissKessekiRange_Array(17)
        Chug_NissKesseki1_Range = Chug_NissKessekiRange_Array(18) + Chug_NissKessekiRange_Array(19)
        Chug_NissKesseki2_Range = Chug_NissKessekiRange_Array(20) + Chug_NissKessekiRange_Array(21)
        Chug_NissKesseki3_Range = Chug_NissKessekiRange_Array(22) + Chug_NissKessekiRange_Array(23)
        Chug_NissKessekiKei_Range = Chug_NissKessekiRange_Array(24) + Chug_NissKessekiRange_Array(25)

        ' In the Syusseki row, pair 11 at indices 22 and 23 builds Chug_NissSyusseki3_Range, "T59"
        ' by default.
        Chug_NissSyusseki4_Range = Chug_NissSyussekiRange_Array(0) + Chug_NissSyussekiRange_Array(1)
        Chug_NissSyusseki5_Range = Chug_NissSyussekiRange_Array(2) + Chug_NissSyussekiRange_Array(3)
        Chug_NissSyusseki6_Range = Chug_NissSyussekiRange_Array(4) + Chug_NissSyussekiRange_Array(5)
        Chug_NissSyusseki7_Range = Chug_NissSyussekiRange_Array(6) + Chug_NissSyussekiRange_Array(7)
        Chug_NissSyusseki8_Range = Chug_NissSyussekiRange_Array(8) + Chug_NissSyussekiRange_Array(9)
        Chug_NissSyusseki9_Range = Chug_NissSyussekiRange_Array(10) + Chug_NissSyussekiRange_Array(11)
        Chug_NissSyusseki10_Range = Chug_NissSyussekiRange_Array(12) + Chug_NissSyussekiRange_Array(13)
        Chug_NissSyusseki11_Range = Chug_NissSyussekiRange_Array(14) + Chug_NissSyussekiRange_Array(15)
        Chug_NissSyusseki12_Range = Chug_NissSyussekiRange_Array(16) + Chug_NissSyussekiRange_Array(17)
        Chug_NissSyusseki1_Range = Chug_NissSyussekiRange_Array(18) + Chug_NissSyussekiRange_Array(19)
        Chug_NissSyusseki2_Range = Chug_NissSyussekiRange_Array(20) + Chug_NissSyussekiRange_Array(21)
        Chug_NissSyusseki3_Range = Chug_NissSyussekiRange_Array(22) + Chug_NissSyussekiRange_Array(23)
        Chug_NissSyussekiKei_Range = Chug_NissSyussekiRange_Array(24) + Chug_NissSyussekiRange_Array(25)
    End Sub
    ''' <summary>
    ''' Applies the same joining rule to the Koug arrays. Beyond the Chug shape it also reads four
    ''' Kate pairs, so its blocks are Kihon, Kou, Toku, Koku, Sya, San, Rika, On, Zu, Kate, Tai,
    ''' Shoken and the four Niss rows.
    ''' </summary>
    Friend Sub Koug_ArrayToRange()
        ' The header pairs use the same order as the other two layouts. Defaults equal the Chug
        ' header cells, but come from the Koug array.
        Koug_NenCell_Range = Koug_KihonRange_Array(0) + Koug_KihonRange_Array(1)
        Koug_GakkiCell_Range = Koug_KihonRange_Array(2) + Koug_KihonRange_Array(3)
        Koug_GaknenCell_Range = Koug_KihonRange_Array(4) + Koug_KihonRange_Array(5)
        Koug_KumiCell_Range = Koug_KihonRange_Array(6) + Koug_KihonRange_Array(7)
        Koug_SyubanCell_Range = Koug_KihonRange_Array(8) + Koug_KihonRange_Array(9)
        Koug_NameCell_Range = Koug_KihonRange_Array(10) + Koug_KihonRange_Array(11)

        ' Ten Kou pairs, N5 to N14 by default, in the same field order as Teig and Chug.
        Koug_KouKihon_Range = Koug_KouRange_Array(0) + Koug_KouRange_Array(1)
        Koug_KouKenko_Range = Koug_KouRange_Array(2) + Koug_KouRange_Array(3)
        Koug_KouJisyu_Range = Koug_KouRange_Array(4) + Koug_KouRange_Array(5)
        Koug_KouSekinin_Range = Koug_KouRange_Array(6) + Koug_KouRange_Array(7)
        Koug_KouSouikuhu_Range = Koug_KouRange_Array(8) + Koug_KouRange_Array(9)
        Koug_KouOmoiya_Range = Koug_KouRange_Array(10) + Koug_KouRange_Array(11)
        Koug_KouSeimei_Range = Koug_KouRange_Array(12) + Koug_KouRange_Array(13)
        Koug_KouKinrou_Range = Koug_KouRange_Array(14) + Koug_KouRange_Array(15)
        Koug_KouKousei_Range = Koug_KouRange_Array(16) + Koug_KouRange_Array(17)
        Koug_KouKoukyo_Range = Koug_KouRange_Array(18) + Koug_KouRange_Array(19)

        ' Four Toku pairs. Koug_Toku4_Range comes from indices 6 and 7.
        Koug_Toku1_Range = Koug_TokuRange_Array(0) + Koug_TokuRange_Array(1)
        Koug_Toku2_Range = Koug_TokuRange_Array(2) + Koug_TokuRange_Array(3)
        Koug_Toku3_Range = Koug_TokuRange_Array(4) + Koug_TokuRange_Array(5)
        Koug_Toku4_Range = Koug_TokuRange_Array(6) + Koug_TokuRange_Array(7)

        Koug_Koku1_Range = Koug_KokuRange_Array(0) + Koug_KokuRange_Array(1)
        Koug_Koku2_Range = Koug_KokuRange_Array(2) + Koug_KokuRange_Array(3)
        Koug_Koku3_Range = Koug_KokuRange_Array(4) + Koug_KokuRange_Array(5)
        Koug_Koku4_Range = Koug_KokuRange_Array(6) + Koug_KokuRange_Array(7)
        Koug_Koku5_Range = Koug_KokuRange_Array(8) + Koug_KokuRange_Array(9)
        ' Sya, San, Rika, On and Zu read four pairs each, indices 0 to 7 of their own arrays.
        Koug_Sya1_Range = Koug_SyaRange_Array(0) + Koug_SyaRange_Array(1)
        Koug_Sya2_Range = Koug_SyaRange_Array(2) + Koug_SyaRange_Array(3)
        Koug_Sya3_Range = Koug_SyaRange_Array(4) + Koug_SyaRange_Array(5)
        Koug_Sya4_Range = Koug_SyaRange_Array(6) + Koug_SyaRange_Array(7)
        Koug_San1_Range = Koug_SanRange_Array(0) + Koug_SanRange_Array(1)
        Koug_San2_Range = Koug_SanRange_Array(2) + Koug_SanRange_Array(3)
        Koug_San3_Range = Koug_SanRange_Array(4) + Koug_SanRange_Array(5)
        Koug_San4_Range = Koug_SanRange_Array(6) + Koug_SanRange_Array(7)
        Koug_Rika1_Range = Koug_RikaRange_Array(0) + Koug_RikaRange_Array(1)
        Koug_Rika2_Range = Koug_RikaRange_Array(2) + Koug_RikaRange_Array(3)
        Koug_Rika3_Range = Koug_RikaRange_Array(4) + Koug_RikaRange_Array(5)
        Koug_Rika4_Range = Koug_RikaRange_Array(6) + Koug_RikaRange_Array(7)
        Koug_On1_Range = Koug_OnRange_Array(0) + Koug_OnRange_Array(1)
        Koug_On2_Range = Koug_OnRange_Array(2) + Koug_OnRange_Array(3)
        Koug_On3_Range = Koug_OnRange_Array(4) + Koug_OnRange_Array(5)
        Koug_On4_Range = Koug_OnRange_Array(6) + Koug_OnRange_Array(7)
        Koug_Zu1_Range = Koug_ZuRange_Array(0) + Koug_ZuRange_Array(1)
        Koug_Zu2_Range = Koug_ZuRange_Array(2) + Koug_ZuRange_Array(3)
        Koug_Zu3_Range = Koug_ZuRange_Array(4) + Koug_ZuRange_Array(5)
        Koug_Zu4_Range = Koug_ZuRange_Array(6) + Koug_ZuRange_Array(7)
        ' Kate exists only in this rebuild. Its four pairs give N49 to N52 by default.
        Koug_Kate1_Range = Koug_KateRange_Array(0) + Koug_KateRange_Array(1)
        Koug_Kate2_Range = Koug_KateRange_Array(2) + Koug_KateRange_Array(3)
        Koug_Kate3_Range = Koug_KateRange_Array(4) + Koug_KateRange_Array(5)
        Koug_Kate4_Range = Koug_KateRange_Array(6) + Koug_KateRange_Array(7)
        ' Koug Tai reads four pairs from its own array: N53 to N56 by default, four rows below
        ' Chug Tai.
        Koug_Tai1_Range = Koug_TaiRange_Array(0) + Koug_TaiRange_Array(1)
        Koug_Tai2_Range = Koug_TaiRange_Array(2) + Koug_TaiRange_Array(3)
        Koug_Tai3_Range = Koug_TaiRange_Array(4) + Koug_TaiRange_Array(5)
        Koug_Tai4_Range = Koug_TaiRange_Array(6) + Koug_TaiRange_Array(7)
        ' Shoken pairs 0 to 3 feed Kou, Toku, Sougou and Gaku: Q6, Q18, Q30 and Q41 with the
        ' declared array.
        Koug_KouShoken_Range = Koug_ShokenRange_Array(0) + Koug_ShokenRange_Array(1)
        Koug_TokuShoken_Range = Koug_ShokenRange_Array(2) + Koug_ShokenRange_Array(3)
        Koug_SougouShoken_Range = Koug_ShokenRange_Array(4) + Koug_ShokenRange_Array(5)
        Koug_GakuShoken_Range = Koug_ShokenRange_Array(6) + Koug_ShokenRange_Array(7)

        ' Pairs 0 to 12 are months 4 to 3 and Kei, the same mapping as for the other two levels.
        Koug_NissJyugyo4_Range = Koug_NissJyugyoRange_Array(0) + Koug_NissJyugyoRange_Array(1)
        Koug_NissJyugyo5_Range = Koug_NissJyugyoRange_Array(2) + Koug_NissJyugyoRange_Array(3)
        Koug_NissJyugyo6_Range = Koug_NissJyugyoRange_Array(4) + Koug_NissJyugyoRange_Array(5)
        Koug_NissJyugyo7_Range = Koug_NissJyugyoRange_Array(6) + Koug_NissJyugyoRange_Array(7)
        Koug_NissJyugyo8_Range = Koug_NissJyugyoRange_Array(8) + Koug_NissJyugyoRange_Array(9)
        Koug_NissJyugyo9_Range = Koug_NissJyugyoRange_Array(10) + Koug_NissJyugyoRange_Array(11)
        Koug_NissJyugyo10_Range = Koug_NissJyugyoRange_Array(12) + Koug_NissJyugyoRange_Array(13)
        Koug_NissJyugyo11_Range = Koug_NissJyugyoRange_Array(14) + Koug_NissJyugyoRange_Array(15)
        Koug_NissJyugyo12_Range = Koug_NissJyugyoRange_Array(16) + Koug_NissJyugyoRange_Array(17)
        Koug_NissJyugyo1_Range = Koug_NissJyugyoRange_Array(18) + Koug_NissJyugyoRange_Array(19)
        Koug_NissJyugyo2_Range = Koug_NissJyugyoRange_Array(20) + Koug_NissJyugyoRange_Array(21)
        Koug_NissJyugyo3_Range = Koug_NissJyugyoRange_Array(22) + Koug_NissJyugyoRange_Array(23)
        Koug_NissJyugyoKei_Range = Koug_NissJyugyoRange_Array(24) + Koug_NissJyugyoRange_Array(25)

        ' In the Syutei row, pair 0 gives Koug_NissSyutei4_Range, "E61" by default.
        Koug_NissSyutei4_Range = Koug_NissSyuteiRange_Array(0) + Koug_NissSyuteiRange_Array(1)
        Koug_NissSyutei5_Range = Koug_NissSyuteiRange_Array(2) + Koug_NissSyuteiRange_Array(3)
        Koug_NissSyutei6_Range = Koug_NissSyuteiRange_Array(4) + Koug_NissSyuteiRange_Array(5)
        Koug_NissSyutei7_Range = Koug_NissSyuteiRange_Array(6) + Koug_NissSyuteiRange_Array(7)
        Koug_NissSyutei8_Range = Koug_NissSyuteiRange_Array(8) + Koug_NissSyuteiRange_Array(9)
        Koug_NissSyutei9_Range = Koug_NissSyuteiRange_Array(10) + Koug_NissSyuteiRange_Array(11)
        Koug_NissSyutei10_Range = Koug_NissSyuteiRange_Array(12) + Koug_NissSyuteiRange_Array(13)
        Koug_NissSyutei11_Range = Koug_NissSyuteiRange_Array(14) + Koug_NissSyuteiRange_Array(15)
        Koug_NissSyutei12_Range = Koug_NissSyuteiRange_Array(16) + Koug_NissSyuteiRange_Array(17)
        Koug_NissSyutei1_Range = Koug_NissSyuteiRange_Array(18) + Koug_NissSyuteiRange_Array(19)
        Koug_NissSyutei2_Range = Koug_NissSyuteiRange_Array(20) + Koug_NissSyuteiRange_Array(21)
        Koug_NissSyutei3_Range = Koug_NissSyuteiRange_Array(22) + Koug_NissSyuteiRange_Array(23)
        Koug_NissSyuteiKei_Range = Koug_NissSyuteiRange_Array(24) + Koug_NissSyuteiRange_Array(25)

        ' In the Kesseki row, pair 8 at indices 16 and 17 builds Koug_NissKesseki12_Range, "Q62"
        ' by default.
        Koug_NissKesseki4_Range = Koug_NissKessekiRange_Array(0) + Koug_NissKessekiRange_Array(1)
        Koug_NissKesseki5_Range = Koug_NissKessekiRange_Array(2) + Koug_NissKessekiRange_Array(3)
        Koug_NissKesseki6_Range = Koug_NissKessekiRange_Array(4) + Koug_NissKessekiRange_Array(5)
        Koug_NissKesseki7_Range = Koug_NissKessekiRange_Array(6) + Koug_NissKessekiRange_Array(7)
        Koug_NissKesseki8_Range = Koug_NissKessekiRange_Array(8) + Koug_NissKessekiRange_Array(9)
        Koug_NissKesseki9_Range = Koug_NissKessekiRange_Array(10) + Koug_NissKessekiRange_Array(11)
        Koug_NissKesseki10_Range = Koug_NissKessekiRange_Array(12) + Koug_NissKessekiRange_Array(13)
        Koug_NissKesseki11_Range = Koug_NissKessekiRange_Array(14) + Koug_NissKessekiRange_Array(15)
        Koug_NissKesseki12_Range = Koug_NissKessekiRange_Array(16) + Koug_NissKessekiRange_Array(17)
        Koug_NissKesseki1_Range = Koug_NissKessekiRange_Array(18) + Koug_NissKessekiRange_Array(19)
        Koug_NissKesseki2_Range = Koug_NissKessekiRange_Array(20) + Koug_NissKessekiRange_Array(21)
        Koug_NissKesseki3_Range = Koug_NissKessekiRange_Array(22) + Koug_NissKessekiRange_Array(23)
        Koug_NissKessekiKei_Range = Koug_NissKessekiRange_Array(24) + Koug_NissKessekiRange_Array(25)

        ' Syusseki is the last block. The Kei pair at indices 24 and 25 gives "U63", the final
        ' address this module computes.
        Koug_NissSyusseki4_Range = Koug_NissSyussekiRange_Array(0) + Koug_NissSyussekiRange_Array(1)
        Koug_NissSyusseki5_Range = Koug_NissSyussekiRange_Array(2) + Koug_NissSyussekiRange_Array(3)
        Koug_NissSyusseki6_Range = Koug_NissSyussekiRange_Array(4) + Koug_NissSyussekiRange_Array(5)
        Koug_NissSyusseki7_Range = Koug_NissSyussekiRange_Array(6) + Koug_NissSyussekiRange_Array(7)
        Koug_NissSyusseki8_Range = Koug_NissSyussekiRange_Array(8) + Koug_NissSyussekiRange_Array(9)
        Koug_NissSyusseki9_Range = Koug_NissSyussekiRange_Array(10) + Koug_NissSyussekiRange_Array(11)
        Koug_NissSyusseki10_Range = Koug_NissSyussekiRange_Array(12) + Koug_NissSyussekiRange_Array(13)
        Koug_NissSyusseki11_Range = Koug_NissSyussekiRange_Array(14) + Koug_NissSyussekiRange_Array(15)
        Koug_NissSyusseki12_Range = Koug_NissSyussekiRange_Array(16) + Koug_NissSyussekiRange_Array(17)
        Koug_NissSyusseki1_Range = Koug_NissSyussekiRange_Array(18) + Koug_NissSyussekiRange_Array(19)
        Koug_NissSyusseki2_Range = Koug_NissSyussekiRange_Array(20) + Koug_NissSyussekiRange_Array(21)
        Koug_NissSyusseki3_Range = Koug_NissSyussekiRange_Array(22) + Koug_NissSyussekiRange_Array(23)
        Koug_NissSyussekiKei_Range = Koug_NissSyussekiRange_Array(24) + Koug_NissSyussekiRange_Array(25)
    End Sub
    ''' <summary>
    ''' If the settings file exists, CellSetting_Loads reads 45 lines in one pass: fourteen for
    ''' Teig, fifteen for Chug and sixteen for Koug. It splits each line on commas into the matching
    ''' array, then rebuilds all address strings from the new arrays. When the file is absent, no
    ''' field changes. The file format is defined only by this read order: one array per line, with
    ''' no header and no names.
    ''' </summary>
    Friend Sub CellSetting_Loads()
        ' File.Exists returns False not only for a missing file but also for an invalid path or
        ' one the process may not read. In every such case the Sub ends without touching any
        ' field. Application.StartupPath has no trailing backslash, which is why the relative part
        ' begins with one.
        If System.IO.File.Exists(Application.StartupPath + "\Setting\CellSetting.seia") = True Then
            '内容があればロード
            Using TextReader As New System.IO.StreamReader(Application.StartupPath + "\Setting\CellSetting.seia")
            ' The Using block disposes the reader when it ends, including when a Split below
            ' throws, but the exception still propagates out of this Sub. Arrays assigned before
            ' the failing line keep their new contents while the joined strings keep their old
            ' ones, because the ArrayToRange calls sit after End Using and are skipped.
            Dim linedata As String
            'First Line はTeig_KihonRange_Array()
            linedata = TextReader.ReadLine
            ' ReadLine strips the line ending and returns Nothing once the file runs out. A file
            ' shorter than 45 lines therefore makes Split throw NullReferenceException at the
            ' first missing line. Split keeps every field as written: "B,2,G,2" gives four
            ' elements, a trailing comma adds an empty element, an empty line gives one empty
            ' element, and "B, 2" joins to "B 2".
            Dim Teig_KihonLoad_Array() As String = linedata.Split(","c)
            ' Array.Clone returns an Object holding a shallow copy, which DirectCast turns back
            ' into String(). The field then holds an array whose length comes from the line, not
            ' the declaration. Teig_ArrayToRange reads indices 0 to 11 of this array, so the first
            ' line needs at least twelve fields, each pair column first and row second.
            Teig_KihonRange_Array = DirectCast(Teig_KihonLoad_Array.Clone(), String())
            '次はTeig_KouRange_Array()
            linedata = TextReader.ReadLine
            ' The second line needs twenty fields, for the ten Kou cells. Reading is purely
            ' positional, so a blank separator line in the file is taken as the next array, and
            ' every later array shifts by one.
            Dim Teig_KouLoad_Array() As String = linedata.Split(","c)
            Teig_KouRange_Array = DirectCast(Teig_KouLoad_Array.Clone(), String())
            '次 Teig_TokuRange_Array()
            linedata = TextReader.ReadLine
            ' The third line, Teig Toku, needs six fields for three pairs, two fewer than the Toku
            ' lines of the Chug and Koug sections.
            Dim Teig_TokuLoad_Array() As String = linedata.Split(","c)
            Teig_TokuRange_Array = DirectCast(Teig_TokuLoad_Array.Clone(), String())
            '次Teig_KokuRange_Array()
            linedata = TextReader.ReadLine
            ' Koku needs ten fields, five pairs. The San, Sei, On, Zu and Tai lines that follow
            ' need eight, six, eight, eight and six fields: the bounds ReDimArray gives those
            ' arrays, plus one.
            Dim Teig_KokuLoad_Array() As String = linedata.Split(","c)
            Teig_KokuRange_Array = DirectCast(Teig_KokuLoad_Array.Clone(), String())
            '次 Teig_SanRange_Array()
            linedata = TextReader.ReadLine
            Dim Teig_SanLoad_Array() As String = linedata.Split(","c)
            Teig_SanRange_Array = DirectCast(Teig_SanLoad_Array.Clone(), String())
            '次 Teig_SeiRange_Array()
            linedata = TextReader.ReadLine
            ' The Sei line is read only in the Teig section. The Chug and Koug sections have Sya
            ' and Rika lines in their place in the sequence.
            Dim Teig_SeiLoad_Array() As String = linedata.Split(","c)
            Teig_SeiRange_Array = DirectCast(Teig_SeiLoad_Array.Clone(), String())
            '次 Teig_OnRange_Array()
            linedata = TextReader.ReadLine
            Dim Teig_OnLoad_Array() As String = linedata.Split(","c)
            Teig_OnRange_Array = DirectCast(Teig_OnLoad_Array.Clone(), String())
            '次 Teig_ZuRange_Array()
            linedata = TextReader.ReadLine
            Dim Teig_ZuLoad_Array() As String = linedata.Split(","c)
            Teig_ZuRange_Array = DirectCast(Teig_ZuLoad_Array.Clone(), String())
            '次 Teig_TaiRange_Array()
            linedata = TextReader.ReadLine
            Dim Teig_TaiLoad_Array() As String = linedata.Split(","c)
            Teig_TaiRange_Array = DirectCast(Teig_TaiLoad_Array.Clone(), String())
            '次 Teig_ShokenRange_Array()
            linedata = TextReader.ReadLine
            ' The Teig Shoken line is the tenth line of the file and needs six fields, read as the
            ' Kou, Toku and Gaku pairs.
            Dim Teig_ShokenLoad_Array() As String = linedata.Split(","c)
            Teig_ShokenRange_Array = DirectCast(Teig_ShokenLoad_Array.Clone(), String())
            '次 Teig_NissJyugyoRange_Array()
            linedata = TextReader.ReadLine
            ' The four Niss lines close the Teig section as its eleventh to fourteenth lines. Each
            ' needs 26 fields: twelve month pairs starting with month 4, then the Kei pair.
            Dim Teig_NissJyugyoLoad_Array() As String = linedata.Split(","c)
            Teig_NissJyugyoRange_Array = DirectCast(Teig_NissJyugyoLoad_Array.Clone(), String())
            '次 Teig_NissSyuteiRange_Array()
            linedata = TextReader.ReadLine
            Dim Teig_NissSyuteiLoad_Array() As String = linedata.Split(","c)
            Teig_NissSyuteiRange_Array = DirectCast(Teig_NissSyuteiLoad_Array.Clone(), String())
            '次 Teig_NissKessekiRange_Array()
            linedata = TextReader.ReadLine
            Dim Teig_NissKessekiLoad_Array() As String = linedata.Split(","c)
            Teig_NissKessekiRange_Array = DirectCast(Teig_NissKessekiLoad_Array.Clone(), String())
            '次 Teig_NissSyussekiRange_Array()
            linedata = TextReader.ReadLine
            ' This is the fourteenth and last Teig line. The next line read belongs to the Chug
            ' section, with no marker between the two.
            Dim Teig_NissSyussekiLoad_Array() As String = linedata.Split(","c)
            Teig_NissSyussekiRange_Array = DirectCast(Teig_NissSyussekiLoad_Array.Clone(), String())

            '次はChug_KihonRange_Array()
            linedata = TextReader.ReadLine
            ' The Chug section starts right after the fourteen Teig lines. Its fifteen lines
            ' follow the Chug array order, which differs from the Teig order by having Sya and
            ' Rika and no Sei.
            Dim Chug_KihonLoad_Array() As String = linedata.Split(","c)
            Chug_KihonRange_Array = DirectCast(Chug_KihonLoad_Array.Clone(), String())
            '次 Chug_KouRange_Array()
            linedata = TextReader.ReadLine
            Dim Chug_KouLoad_Array() As String = linedata.Split(","c)
            Chug_KouRange_Array = DirectCast(Chug_KouLoad_Array.Clone(), String())
            '次 Chug_TokuRange_Array()
            linedata = TextReader.ReadLine
            ' Chug Toku needs eight fields, four pairs, where the Teig Toku line needed six. A
            ' six-field line here leaves Chug_ArrayToRange without indices 6 and 7.
            Dim Chug_TokuLoad_Array() As String = linedata.Split(","c)
            Chug_TokuRange_Array = DirectCast(Chug_TokuLoad_Array.Clone(), String())
            '次Chug_KokuRange_Array()
            linedata = TextReader.ReadLine
            Dim Chug_KokuLoad_Array() As String = linedata.Split(","c)
            Chug_KokuRange_Array = DirectCast(Chug_KokuLoad_Array.Clone(), String())
            '次 Chug_SyaRange_Array()
            linedata = TextReader.ReadLine
            ' The Sya line sits between Koku and San in both the Chug and Koug sections and needs
            ' eight fields.
            Dim Chug_SyaLoad_Array() As String = linedata.Split(","c)
            Chug_SyaRange_Array = DirectCast(Chug_SyaLoad_Array.Clone(), String())
            '次次 Chug_SanRange_Array()
            linedata = TextReader.ReadLine
            Dim Chug_SanLoad_Array() As String = linedata.Split(","c)
            Chug_SanRange_Array = DirectCast(Chug_SanLoad_Array.Clone(), String())
            '次 Chug_RikaRange_Array()
            linedata = TextReader.ReadLine
            ' The Rika line follows San and precedes On, and needs eight fields.
            Dim Chug_RikaLoad_Array() As String = linedata.Split(","c)
            Chug_RikaRange_Array = DirectCast(Chug_RikaLoad_Array.Clone(), String())
            '次 Chug_OnRange_Array()
            linedata = TextReader.ReadLine
            Dim Chug_OnLoad_Array() As String = linedata.Split(","c)
            Chug_OnRange_Array = DirectCast(Chug_OnLoad_Array.Clone(), String())
            '次 Chug_ZuRange_Array()
            linedata = TextReader.ReadLine
            Dim Chug_ZuLoad_Array() As String = linedata.Split(","c)
            Chug_ZuRange_Array = DirectCast(Chug_ZuLoad_Array.Clone(), String())
            '次 Chug_TaiRange_Array()
            linedata = TextReader.ReadLine
            ' Chug Tai needs eight fields, four pairs, against six fields for Teig Tai.
            Dim Chug_TaiLoad_Array() As String = linedata.Split(","c)
            Chug_TaiRange_Array = DirectCast(Chug_TaiLoad_Array.Clone(), String())
            '次 Chug_ShokenRange_Array()
            linedata = TextReader.ReadLine
            ' The Shoken line needs eight fields, read as Kou, Toku, Sougou and Gaku pairs.
            Dim Chug_ShokenLoad_Array() As String = linedata.Split(","c)
            Chug_ShokenRange_Array = DirectCast(Chug_ShokenLoad_Array.Clone(), String())
            '次 Chug_NissJyugyoRange_Array()
            linedata = TextReader.ReadLine
            ' The four Chug Niss lines need 26 fields each. They end the Chug section, which
            ' closes after 29 lines counted from the start of the file.
            Dim Chug_NissJyugyoLoad_Array() As String = linedata.Split(","c)
            Chug_NissJyugyoRange_Array = DirectCast(Chug_NissJyugyoLoad_Array.Clone(), String())
            '次 Chug_NissSyuteiRange_Array()
            linedata = TextReader.ReadLine
            Dim Chug_NissSyuteiLoad_Array() As String = linedata.Split(","c)
            Chug_NissSyuteiRange_Array = DirectCast(Chug_NissSyuteiLoad_Array.Clone(), String())
            '次 Chug_NissKessekiRange_Array()
            linedata = TextReader.ReadLine
            Dim Chug_NissKessekiLoad_Array() As String = linedata.Split(","c)
            Chug_NissKessekiRange_Array = DirectCast(Chug_NissKessekiLoad_Array.Clone(), String())
            '次 Chug_NissSyussekiRange_Array()
            linedata = TextReader.ReadLine
            Dim Chug_NissSyussekiLoad_Array() As String = linedata.Split(","c)
            Chug_NissSyussekiRange_Array = DirectCast(Chug_NissSyussekiLoad_Array.Clone(), String())

            '次はKoug_KihonRange_Array()
            linedata = TextReader.ReadLine
            ' The Koug section begins after those 29 lines and takes the last sixteen, one more
            ' than Chug because of Kate.
            Dim Koug_KihonLoad_Array() As String = linedata.Split(","c)
            Koug_KihonRange_Array = DirectCast(Koug_KihonLoad_Array.Clone(), String())
            '次 Koug_KouRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_KouLoad_Array() As String = linedata.Split(","c)
            Koug_KouRange_Array = DirectCast(Koug_KouLoad_Array.Clone(), String())
            '次 Koug_TokuRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_TokuLoad_Array() As String = linedata.Split(","c)
            Koug_TokuRange_Array = DirectCast(Koug_TokuLoad_Array.Clone(), String())
            '次Koug_KokuRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_KokuLoad_Array() As String = linedata.Split(","c)
            Koug_KokuRange_Array = DirectCast(Koug_KokuLoad_Array.Clone(), String())
            '次 Koug_SyaRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_SyaLoad_Array() As String = linedata.Split(","c)
            Koug_SyaRange_Array = DirectCast(Koug_SyaLoad_Array.Clone(), String())
            '次次 Koug_SanRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_SanLoad_Array() As String = linedata.Split(","c)
            Koug_SanRange_Array = DirectCast(Koug_SanLoad_Array.Clone(), String())
            '次 Koug_RikaRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_RikaLoad_Array() As String = linedata.Split(","c)
            Koug_RikaRange_Array = DirectCast(Koug_RikaLoad_Array.Clone(), String())
            '次 Koug_OnRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_OnLoad_Array() As String = linedata.Split(","c)
            Koug_OnRange_Array = DirectCast(Koug_OnLoad_Array.Clone(), String())
            '次 Koug_ZuRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_ZuLoad_Array() As String = linedata.Split(","c)
            Koug_ZuRange_Array = DirectCast(Koug_ZuLoad_Array.Clone(), String())
            '次 Koug_KateRange_Array()
            linedata = TextReader.ReadLine
            ' The Kate line appears only in the Koug section, between Zu and Tai, and needs eight
            ' fields.
            Dim Koug_KateLoad_Array() As String = linedata.Split(","c)
            Koug_KateRange_Array = DirectCast(Koug_KateLoad_Array.Clone(), String())
            '次 Koug_TaiRange_Array()
            linedata = TextReader.ReadLine
            ' Koug Tai is read after Kate. A file written in the Chug order would place its Tai
            ' line here as Kate and shift the remaining Koug arrays.
            Dim Koug_TaiLoad_Array() As String = linedata.Split(","c)
            Koug_TaiRange_Array = DirectCast(Koug_TaiLoad_Array.Clone(), String())
            '次 Koug_ShokenRange_Array()
            linedata = TextReader.ReadLine
            ' Koug Shoken needs the same eight-field, four-pair shape as Chug Shoken.
            Dim Koug_ShokenLoad_Array() As String = linedata.Split(","c)
            Koug_ShokenRange_Array = DirectCast(Koug_ShokenLoad_Array.Clone(), String())
            '次 Koug_NissJyugyoRange_Array()
            linedata = TextReader.ReadLine
            ' The Koug Niss lines need 26 fields each, like the other two levels.
            Dim Koug_NissJyugyoLoad_Array() As String = linedata.Split(","c)
            Koug_NissJyugyoRange_Array = DirectCast(Koug_NissJyugyoLoad_Array.Clone(), String())
            '次 Koug_NissSyuteiRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_NissSyuteiLoad_Array() As String = linedata.Split(","c)
            Koug_NissSyuteiRange_Array = DirectCast(Koug_NissSyuteiLoad_Array.Clone(), String())
            '次 Koug_NissKessekiRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_NissKessekiLoad_Array() As String = linedata.Split(","c)
            Koug_NissKessekiRange_Array = DirectCast(Koug_NissKessekiLoad_Array.Clone(), String())
            '次 Koug_NissSyussekiRange_Array()
            linedata = TextReader.ReadLine
            Dim Koug_NissSyussekiLoad_Array() As String = linedata.Split(","c)
            ' This last read takes the 45th line. Any lines after it are left unread when the
            ' reader closes at End Using.
            Koug_NissSyussekiRange_Array = DirectCast(Koug_NissSyussekiLoad_Array.Clone(), String())

            '追加 R2.6
            End Using
            '******************************************************
            'Rangeの再定義
            '      1.Arrayから
            Teig_ArrayToRange()
            ' Together with the Teig call before it, these rebuilds run on the arrays exactly as
            ' split from the file, since nothing in this Sub resizes them first. Each line must
            ' therefore supply at least as many fields as its ArrayToRange reads. Otherwise the
            ' rebuild stops with IndexOutOfRangeException after updating only the fields before
            ' the missing index.
            Chug_ArrayToRange()
            ' Each rebuild reads only its own level's arrays, so the order of the three calls does
            ' not change the result. A failure in one, however, skips the calls after it.
            Koug_ArrayToRange()
        End If

    End Sub
End Module
