' Copies one student's calligraphy evaluation page from this form into an Excel worksheet, writing
' each value to a cell address held in ExcelCellsPathModule. The write runs in a fixed order:
' header fields, checkbox marks, free-text remarks, subject grades, then monthly attendance
' figures. Which attendance source is used depends on the shared ZenkiKouki flag. Each Range (and
' each Font) obtained from the sheet is handed to MRComObject as soon as its write is done, before
' the variable is reused. The ProgressBar passed in is advanced in steps along the way and pinned
' to 90 and then 100 at fixed points.
#Region "Imports"

Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.IO 'イメージファイル操作用に追加
Imports System.Text.RegularExpressions 'Excel対策用に追加

#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "硬筆書写関連"

    ''' <summary>
    ''' Fills Sheet from the current form state and reports progress on PB; it only writes to Sheet,
    ''' so the caller must already hold an open workbook and sheet and is left to save or close
    ''' them.
    ''' </summary>
    Private Sub Btn_Save_Sheet3_Koug(ByVal App As Application, ByVal Book As Workbook, ByVal Sheet As Worksheet, ByVal PB As ProgressBar)

        '★Sheet3保存処理

        'コントロールコレクション生成
        Dim btCTL_List As Hashtable = CreateControlCollection(Me)

        ' Attendance number written to the sheet further down; CInt turns the control's Decimal
        ' value into an integer.
        Dim Num As Integer = CInt(Me.NumericUpDown1.Value)

        ' One Range variable is reused for every cell; each new assignment follows an MRComObject
        ' call on the previous one, so no Range is left held between writes.
        Dim Range As Range

        '年度
        Range = Sheet.Range(ExcelCellsPathModule.Koug_NenCell_Range)
        ' Era year label, built by concatenation; for example, a Txt_Heisei value of "30" produces
        ' "平成30年度", and an empty box still writes the prefix and suffix.
        Range.Value = "平成" & Me.Txt_Heisei.Text & "年度"
        ' Pattern repeated after every write: the Range just used is passed to MRComObject with
        ' False before the next Sheet.Range call.
        Call MRComObject(Range, False)

        '学期
        Range = Sheet.Range(ExcelCellsPathModule.Koug_GakkiCell_Range)
        ' ZenkiKouki equal to 1 selects the first term; any other value, including 0, is treated
        ' as the second term here and again in the attendance branch near the end.
        If ZenkiKouki = 1 Then
            Range.Value = "前期"
        Else
            Range.Value = "後期"
        End If
        Call MRComObject(Range, False)

        ' Loop state for the ten item checkboxes: Ran is the base index into the address array,
        ' Chbox the control name, Cnt the 1-based item number.
        Dim GakKouRan As Integer
        Dim GakKouChbox As String
        Dim GakKouCnt As Integer

        ' The same three roles for the four special-note checkboxes.
        Dim TokuRan As Integer
        Dim TokuChbox As String
        Dim TokuCnt As Integer

        ' Font handles for the attendance block; one is used only in each branch, but both are set
        ' to the same typeface.
        Dim Fnt_Zenki As Excel.Font
        Dim Fnt_Kouki As Excel.Font

        ' Progress steps before the fixed 90 mark total 2 + 2 + 10 + 4 = 18, added to whatever
        ' value the caller left in PB.
        PB.Value += 2
        PB.Refresh()

        '学年
        Range = Sheet.Range(ExcelCellsPathModule.Koug_GaknenCell_Range)
        ' Grade and class come from numeric controls and are written as strings via CStr.
        Range.Value = CStr(Me.Num_Gakunen.Value)
        Call MRComObject(Range, False)

        '組
        Range = Sheet.Range(ExcelCellsPathModule.Koug_KumiCell_Range)
        Range.Value = CStr(Me.Num_Kumi.Value)
        Call MRComObject(Range, False)

        '出席番号
        Range = Sheet.Range(ExcelCellsPathModule.Koug_SyubanCell_Range)
        Range.Value = CStr(Num)
        Call MRComObject(Range, False)

        '生徒氏名
        Range = Sheet.Range(ExcelCellsPathModule.Koug_NameCell_Range)
        ' Student name goes in as typed; an empty TextBox writes an empty value into the cell.
        Range.Value = Me.TextBox1.Text
        Call MRComObject(Range, False)

        PB.Value += 2
        PB.Refresh()

        '項目----------------------------------------------------------

        GakKouCnt = 1
        ' Runs for items 1 through 10: the counter starts at 1 and the loop exits once it reaches
        ' 11.
        Do
            ' Each item owns two consecutive array slots, so index = n*2-2; item 1 uses slots 0
            ' and 1, and item 10 uses slots 18 and 19, so the array needs at least 20 entries.
            GakKouRan = GakKouCnt * 2 - 2

            ' Builds the checkbox name "ChBox_Kou1" through "ChBox_Kou10"; these names must match
            ' keys in the collection from CreateControlCollection.
            GakKouChbox = "ChBox_Kou" & CStr(GakKouCnt)

            'セルの位置をセット
            Range = Sheet.Range(ExcelCellsPathModule.Koug_KouRange_Array(GakKouRan) & ExcelCellsPathModule.Koug_KouRange_Array(GakKouRan + 1))

            ' Hashtable lookup returns Object, so Checked is resolved late-bound at run time; a
            ' name missing from the collection yields Nothing and the Checked access then throws.
            If btCTL_List(GakKouChbox).Checked = True Then

                Range.Value = "○"

            Else

                ' An unchecked box writes an empty string, which also clears a mark left from an
                ' earlier save of the same sheet.
                Range.Value = "" '空白

            End If

            Call MRComObject(Range, False)

            ' Each item adds 1 to the progress bar, 10 in total for this loop.
            PB.Value += 1
            PB.Refresh()

            GakKouCnt += 1
        Loop Until GakKouCnt = 11

        '特記----------------------------------------------------------

        TokuCnt = 1 'ここの数字を変えていく
        ' Same scheme for special notes 1 through 4; the loop exits when the counter reaches 5.
        Do
            ' Note 4 uses slots 6 and 7, so the note address array needs at least 8 entries.
            TokuRan = TokuCnt * 2 - 2

            TokuChbox = "ChBox_Toku" & CStr(TokuCnt)

            'セルの位置をセット
            Range = Sheet.Range(ExcelCellsPathModule.Koug_TokuRange_Array(TokuRan) & ExcelCellsPathModule.Koug_TokuRange_Array(TokuRan + 1))

            ' Reads "ChBox_Toku1".."ChBox_Toku4" late-bound from the same control collection.
            If btCTL_List(TokuChbox).Checked = True Then

                Range.Value = "○"

            Else

                Range.Value = "" '空白

            End If

            Call MRComObject(Range, False)

            PB.Value += 1
            PB.Refresh()

            TokuCnt += 1
        Loop Until TokuCnt = 5

        '硬筆書写------------------------------------------------------

        Range = Sheet.Range(ExcelCellsPathModule.Koug_KouShoken_Range)
        ' Free-text remarks are copied verbatim from their text boxes into single cells.
        Range.Value = Me.TxtBox_KouSyo.Text
        Call MRComObject(Range, False)

        '特記書写------------------------------------------------------

        Range = Sheet.Range(ExcelCellsPathModule.Koug_TokuShoken_Range)
        Range.Value = Me.TxtBox_TokuSyo.Text
        Call MRComObject(Range, False)

        '表現総合評価総合
        Range = Sheet.Range(ExcelCellsPathModule.Koug_SougouShoken_Range)
        Range.Value = Me.TxtBox_Sougou.Text
        Call MRComObject(Range, False)

        '◆ 所見用
        Range = Sheet.Range(ExcelCellsPathModule.Koug_GakuShoken_Range)
        Range.Value = Me.TxtBox_KakuKyoSyo.Text
        Call MRComObject(Range, False)

        ' Progress is set absolutely here, so the later steps do not depend on the caller's
        ' starting value: 90 plus three steps of 2 in the grades section and two more in the
        ' attendance branch comes to exactly 100.
        PB.Value = 90
        PB.Refresh()

        '国語----------------------------------------
        Range = Sheet.Range(ExcelCellsPathModule.Koug_Koku1_Range)
        ' Japanese grades: five label texts; the other subjects below each write four.
        Range.Value = Me.LblSei_Koku1.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Koku2_Range)
        Range.Value = Me.LblSei_Koku2.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Koku3_Range)
        Range.Value = Me.LblSei_Koku3.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Koku4_Range)
        Range.Value = Me.LblSei_Koku4.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Koku5_Range)
        Range.Value = Me.LblSei_Koku5.Text
        Call MRComObject(Range, False)

        '社会----------------------------------------
        Range = Sheet.Range(ExcelCellsPathModule.Koug_Sya1_Range)
        Range.Value = Me.LblSei_Sya1.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Sya2_Range)
        Range.Value = Me.LblSei_Sya2.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Sya3_Range)
        Range.Value = Me.LblSei_Sya3.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Sya4_Range)
        Range.Value = Me.LblSei_Sya4.Text
        Call MRComObject(Range, False)

        ' Second of the +2 steps after the 90 mark (92 at this point).
        PB.Value += 2
        PB.Refresh()

        '算数----------------------------------------
        Range = Sheet.Range(ExcelCellsPathModule.Koug_San1_Range)
        Range.Value = Me.LblSei_San1.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_San2_Range)
        Range.Value = Me.LblSei_San2.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_San3_Range)
        Range.Value = Me.LblSei_San3.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_San4_Range)
        Range.Value = Me.LblSei_San4.Text
        Call MRComObject(Range, False)

        '理科----------------------------------------
        Range = Sheet.Range(ExcelCellsPathModule.Koug_Rika1_Range)
        Range.Value = Me.LblSei_Rika1.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Rika2_Range)
        Range.Value = Me.LblSei_Rika2.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Rika3_Range)
        Range.Value = Me.LblSei_Rika3.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Rika4_Range)
        Range.Value = Me.LblSei_Rika4.Text
        Call MRComObject(Range, False)

        '音楽----------------------------------------
        Range = Sheet.Range(ExcelCellsPathModule.Koug_On1_Range)
        ' Music grades, written the same way as the subjects above.
        Range.Value = Me.LblSei_On1.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_On2_Range)
        Range.Value = Me.LblSei_On2.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_On3_Range)
        Range.Value = Me.LblSei_On3.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_On4_Range)
        Range.Value = Me.LblSei_On4.Text
        Call MRComObject(Range, False)

        ' Progress 94 at this point.
        PB.Value += 2
        PB.Refresh()

        '図工----------------------------------------
        Range = Sheet.Range(ExcelCellsPathModule.Koug_Zu1_Range)
        ' The Zuga labels feed the Zu cell addresses for arts and crafts.
        Range.Value = Me.LblSei_Zuga1.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Zu2_Range)
        Range.Value = Me.LblSei_Zuga2.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Zu3_Range)
        Range.Value = Me.LblSei_Zuga3.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Zu4_Range)
        Range.Value = Me.LblSei_Zuga4.Text
        Call MRComObject(Range, False)

        '家庭----------------------------------------
        Range = Sheet.Range(ExcelCellsPathModule.Koug_Kate1_Range)
        ' Home economics grades.
        Range.Value = Me.LblSei_Kate1.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Kate2_Range)
        Range.Value = Me.LblSei_Kate2.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Kate3_Range)
        Range.Value = Me.LblSei_Kate3.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Kate4_Range)
        Range.Value = Me.LblSei_Kate4.Text
        Call MRComObject(Range, False)

        '体育----------------------------------------
        Range = Sheet.Range(ExcelCellsPathModule.Koug_Tai1_Range)
        ' Physical education grades; after this, progress reaches 96.
        Range.Value = Me.LblSei_Tai1.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Tai2_Range)
        Range.Value = Me.LblSei_Tai2.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Tai3_Range)
        Range.Value = Me.LblSei_Tai3.Text
        Call MRComObject(Range, False)

        Range = Sheet.Range(ExcelCellsPathModule.Koug_Tai4_Range)
        Range.Value = Me.LblSei_Tai4.Text
        Call MRComObject(Range, False)

        '----------------------------------------------------

        PB.Value += 2
        PB.Refresh()

        '前期？後期？
        If ZenkiKouki = 1 Then

            ' First term: only the April through September cells are written, taken from the
            ' Lb_JyuMan4..9 labels, so label suffix equals month number.
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo4_Range)
            Range.Value = Me.Lb_JyuMan4.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo5_Range)
            Range.Value = Me.Lb_JyuMan5.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo6_Range)
            Range.Value = Me.Lb_JyuMan6.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo7_Range)
            Range.Value = Me.Lb_JyuMan7.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo8_Range)
            Range.Value = Me.Lb_JyuMan8.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo9_Range)
            Range.Value = Me.Lb_JyuMan9.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyoKei_Range)
            ' Total cell gets a live formula rather than a fixed number, spanning from the month-4
            ' cell to the month-3 cell; both branches write the same formula, so the total covers
            ' the whole block between those two addresses whichever term is saved.
            Range.Formula = "=SUM(" & ExcelCellsPathModule.Koug_NissJyugyo4_Range & ":" & ExcelCellsPathModule.Koug_NissJyugyo3_Range & ")"
            Call MRComObject(Range, False)

            ' Two-argument Range spans from the month-4 cell to the total cell as opposed corners,
            ' so the whole row or block, total included, gets the gothic font.
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo4_Range, ExcelCellsPathModule.Koug_NissJyugyoKei_Range)
            Fnt_Zenki = Range.Font
            Fnt_Zenki.Name = "ＭＳ ゴシック"
            ' The Font obtained from the Range is handed to MRComObject before the Range it came
            ' from.
            Call MRComObject(Fnt_Zenki, False)
            Call MRComObject(Range, False)

            '出席停止数
            PB.Value += 2
            PB.Refresh()

            ' Suspension days for April through September, same label-suffix-equals-month rule as
            ' above.
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei4_Range)
            Range.Value = Me.Lb_SyuteiMan4.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei5_Range)
            Range.Value = Me.Lb_SyuteiMan5.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei6_Range)
            Range.Value = Me.Lb_SyuteiMan6.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei7_Range)
            Range.Value = Me.Lb_SyuteiMan7.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei8_Range)
            Range.Value = Me.Lb_SyuteiMan8.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei9_Range)
            Range.Value = Me.Lb_SyuteiMan9.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyuteiKei_Range)
            ' Same 4-to-3 SUM span used for lesson days.
            Range.Formula = "=SUM(" & ExcelCellsPathModule.Koug_NissSyutei4_Range & ":" & ExcelCellsPathModule.Koug_NissSyutei3_Range & ")"
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei4_Range, ExcelCellsPathModule.Koug_NissSyuteiKei_Range)
            Fnt_Zenki = Range.Font
            Fnt_Zenki.Name = "ＭＳ ゴシック"
            Call MRComObject(Fnt_Zenki, False)
            Call MRComObject(Range, False)

            '欠席数
            PB.Value += 2
            PB.Refresh()

            ' Absence days for April through September from the Lb_KesMan labels.
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki4_Range)
            Range.Value = Me.Lb_KesMan4.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki5_Range)
            Range.Value = Me.Lb_KesMan5.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki6_Range)
            Range.Value = Me.Lb_KesMan6.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki7_Range)
            Range.Value = Me.Lb_KesMan7.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki8_Range)
            Range.Value = Me.Lb_KesMan8.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki9_Range)
            Range.Value = Me.Lb_KesMan9.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKessekiKei_Range)
            Range.Formula = "=SUM(" & ExcelCellsPathModule.Koug_NissKesseki4_Range & ":" & ExcelCellsPathModule.Koug_NissKesseki3_Range & ")"
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki4_Range, ExcelCellsPathModule.Koug_NissKessekiKei_Range)
            Fnt_Zenki = Range.Font
            Fnt_Zenki.Name = "ＭＳ ゴシック"
            Call MRComObject(Fnt_Zenki, False)
            Call MRComObject(Range, False)

            '出席正数

            'マクロ記録によるもの 追加分
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki4_Range)
            ' Attended days for April through September from the Lb_SyuMan labels, followed by the
            ' same formula and font steps.
            Range.Value = Me.Lb_SyuMan4.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki5_Range)
            Range.Value = Me.Lb_SyuMan5.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki6_Range)
            Range.Value = Me.Lb_SyuMan6.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki7_Range)
            Range.Value = Me.Lb_SyuMan7.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki8_Range)
            Range.Value = Me.Lb_SyuMan8.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki9_Range)
            Range.Value = Me.Lb_SyuMan9.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyussekiKei_Range)
            ' Total of attended days over the 4-to-3 span.
            Range.Formula = "=SUM(" & ExcelCellsPathModule.Koug_NissSyusseki4_Range & ":" & ExcelCellsPathModule.Koug_NissSyusseki3_Range & ")"
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki4_Range, ExcelCellsPathModule.Koug_NissSyussekiKei_Range)
            Fnt_Zenki = Range.Font
            Fnt_Zenki.Name = "ＭＳ ゴシック"
            Call MRComObject(Fnt_Zenki, False)
            Call MRComObject(Range, False)
            '----------------------------------

        Else '後期

            ' Second term: April through September come from form members Jyu4Gatsu..Jyu9Gatsu
            ' rather than from the labels, which now hold the later months.
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo4_Range)
            Range.Value = Me.Jyu4Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo5_Range)
            Range.Value = Me.Jyu5Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo6_Range)
            Range.Value = Me.Jyu6Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo7_Range)
            Range.Value = Me.Jyu7Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo8_Range)
            Range.Value = Me.Jyu8Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo9_Range)
            Range.Value = Me.Jyu9Gatsu
            Call MRComObject(Range, False)

            'マクロ記録してもらったうちの追加分
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo10_Range)
            ' In this branch each label is shifted six months: Lb_JyuMan4 feeds October, 5
            ' November, 6 December, 7 January, 8 February and 9 March.
            Range.Value = Me.Lb_JyuMan4.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo11_Range)
            Range.Value = Me.Lb_JyuMan5.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo12_Range)
            Range.Value = Me.Lb_JyuMan6.Text
            Call MRComObject(Range, False)

            ' Lb_JyuMan7 goes to the month-1 cell; the year wraps between labels 6 and 7.
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo1_Range)
            Range.Value = Me.Lb_JyuMan7.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo2_Range)
            Range.Value = Me.Lb_JyuMan8.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo3_Range)
            Range.Value = Me.Lb_JyuMan9.Text
            Call MRComObject(Range, False)

            '----------------------------------

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyoKei_Range)
            ' Identical formula to the first-term branch, so the total cell reads the same whether
            ' or not the later-month cells were filled.
            Range.Formula = "=SUM(" & ExcelCellsPathModule.Koug_NissJyugyo4_Range & ":" & ExcelCellsPathModule.Koug_NissJyugyo3_Range & ")"
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissJyugyo4_Range, ExcelCellsPathModule.Koug_NissJyugyoKei_Range)
            ' Same font range and release order as in the first-term path, using the second-term
            ' Font variable.
            Fnt_Kouki = Range.Font
            Fnt_Kouki.Name = "ＭＳ ゴシック"
            Call MRComObject(Fnt_Kouki, False)
            Call MRComObject(Range, False)

            '出席停止数
            PB.Value += 2
            PB.Refresh()

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei4_Range)
            ' Suspension days for April through September from the form members Syutei4..Syutei9.
            Range.Value = Me.Syutei4
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei5_Range)
            Range.Value = Me.Syutei5
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei6_Range)
            Range.Value = Me.Syutei6
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei7_Range)
            Range.Value = Me.Syutei7
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei8_Range)
            Range.Value = Me.Syutei8
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei9_Range)
            Range.Value = Me.Syutei9
            Call MRComObject(Range, False)

            '追加---------------------------------
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei10_Range)
            ' Later-month suspensions from the labels with the same six-month shift: label 4 to
            ' October through label 9 to March.
            Range.Value = Me.Lb_SyuteiMan4.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei11_Range)
            Range.Value = Me.Lb_SyuteiMan5.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei12_Range)
            Range.Value = Me.Lb_SyuteiMan6.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei1_Range)
            Range.Value = Me.Lb_SyuteiMan7.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei2_Range)
            Range.Value = Me.Lb_SyuteiMan8.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei3_Range)
            Range.Value = Me.Lb_SyuteiMan9.Text
            Call MRComObject(Range, False)
            '---------------------------------------

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyuteiKei_Range)
            ' Suspension total spans the same 4-to-3 range.
            Range.Formula = "=SUM(" & ExcelCellsPathModule.Koug_NissSyutei4_Range & ":" & ExcelCellsPathModule.Koug_NissSyutei3_Range & ")"
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyutei4_Range, ExcelCellsPathModule.Koug_NissSyuteiKei_Range)
            Fnt_Kouki = Range.Font
            Fnt_Kouki.Name = "ＭＳ ゴシック"
            Call MRComObject(Fnt_Kouki, False)
            Call MRComObject(Range, False)

            '欠席数
            PB.Value += 2
            PB.Refresh()

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki4_Range)
            ' Absence days for April through September from the form members Kes4Gatsu..Kes9Gatsu.
            Range.Value = Me.Kes4Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki5_Range)
            Range.Value = Me.Kes5Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki6_Range)
            Range.Value = Me.Kes6Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki7_Range)
            Range.Value = Me.Kes7Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki8_Range)
            Range.Value = Me.Kes8Gatsu
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki9_Range)
            Range.Value = Me.Kes9Gatsu
            Call MRComObject(Range, False)

            '追加----------------------------------
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki10_Range)
            ' Later-month absences from the Lb_KesMan labels, shifted six months as above.
            Range.Value = Me.Lb_KesMan4.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki11_Range)
            Range.Value = Me.Lb_KesMan5.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki12_Range)
            Range.Value = Me.Lb_KesMan6.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki1_Range)
            Range.Value = Me.Lb_KesMan7.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki2_Range)
            Range.Value = Me.Lb_KesMan8.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki3_Range)
            Range.Value = Me.Lb_KesMan9.Text
            Call MRComObject(Range, False)
            '------------------------------------

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKessekiKei_Range)
            ' Absence total over the 4-to-3 span.
            Range.Formula = "=SUM(" & ExcelCellsPathModule.Koug_NissKesseki4_Range & ":" & ExcelCellsPathModule.Koug_NissKesseki3_Range & ")"
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissKesseki4_Range, ExcelCellsPathModule.Koug_NissKessekiKei_Range)
            Fnt_Kouki = Range.Font
            Fnt_Kouki.Name = "ＭＳ ゴシック"
            Call MRComObject(Fnt_Kouki, False)
            Call MRComObject(Range, False)

            '出席正数

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki4_Range)
            ' Attended days for April through September from the form members Syuseki4..Syuseki9.
            Range.Value = Me.Syuseki4
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki5_Range)
            Range.Value = Me.Syuseki5
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki6_Range)
            Range.Value = Me.Syuseki6
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki7_Range)
            Range.Value = Me.Syuseki7
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki8_Range)
            Range.Value = Me.Syuseki8
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki9_Range)
            Range.Value = Me.Syuseki9
            Call MRComObject(Range, False)

            '追加----------------------------------
            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki10_Range)
            ' Later-month attendance from the Lb_SyuMan labels, label 4 to October through label 9
            ' to March.
            Range.Value = Me.Lb_SyuMan4.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki11_Range)
            Range.Value = Me.Lb_SyuMan5.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki12_Range)
            Range.Value = Me.Lb_SyuMan6.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki1_Range)
            Range.Value = Me.Lb_SyuMan7.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki2_Range)
            Range.Value = Me.Lb_SyuMan8.Text
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki3_Range)
            Range.Value = Me.Lb_SyuMan9.Text
            Call MRComObject(Range, False)
            '-------------------------------------

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyussekiKei_Range)
            ' Attendance total over the 4-to-3 span, then gothic font over the block.
            Range.Formula = "=SUM(" & ExcelCellsPathModule.Koug_NissSyusseki4_Range & ":" & ExcelCellsPathModule.Koug_NissSyusseki3_Range & ")"
            Call MRComObject(Range, False)

            Range = Sheet.Range(ExcelCellsPathModule.Koug_NissSyusseki4_Range, ExcelCellsPathModule.Koug_NissSyussekiKei_Range)
            Fnt_Kouki = Range.Font
            Fnt_Kouki.Name = "ＭＳ ゴシック"
            Call MRComObject(Fnt_Kouki, False)
            Call MRComObject(Range, False)

        End If

        ' Final value set directly; on both attendance paths the +2 steps have already reached
        ' 100.
        PB.Value = 100
        PB.Refresh()

    End Sub

#End Region


End Class
