' Fills one Excel worksheet for a single student from the current state of Form1. It writes header
' cells, two groups of check marks, four free-text fields, per-subject label values, and a block
' of monthly figures in four rows, each ending in a SUM total. Every cell address comes from a
' Chug_ string or array member of the class. Each Range or Font obtained is passed to MRComObject
' right after use, before TempRange or TempFont is reassigned. The ZenkiKouki flag picks both the
' term wording in the header and which months the form labels are written into, while the caller's
' ProgressBar is advanced step by step and finished at exactly 100.
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Partial Public Class Form1

    ''' <summary>
    ''' Numbered checkboxes are found by name through the Hashtable built on entry, and every other
    ''' control is read directly as a member of Me. PB must start low enough that the relative steps
    ''' taken before the first absolute assignment, 18 in total, stay within PB.Maximum, since a
    ''' ProgressBar throws ArgumentOutOfRangeException for a Value outside Minimum to Maximum.
    ''' PB.Maximum must also be at least 100, the value it ends on.
    ''' </summary>
    Private Sub Btn_Save_Sheet3_Chug(ByVal App As Excel.Application, _
                                     ByVal Book As Excel.Workbook, _
                                     ByVal Sheet As Excel.Worksheet, _
                                     ByVal PB As ProgressBar)

        ' Maps control names to controls so the loops below can build checkbox names such as
        ' ChBox_Kou3. The .Checked read on each entry is late-bound, and a name with no entry
        ' yields Nothing, which then throws when .Checked is read.
        Dim ControlItem As Hashtable = CreateControlCollection(Me)
        ' Convert.ToInt32 on the Decimal from the NumericUpDown rounds to the nearest integer,
        ' with halves going to the even neighbour, so 2.5 would become 2 while whole values pass
        ' through unchanged.
        Dim Syuban As Integer = Convert.ToInt32(Me.NumericUpDown1.Value)
        Dim KouChBox As String
        Dim KouChName As String
        Dim TokuChBox As String
        Dim TokuChName As String
        Dim TempRange As Excel.Range

        ' The year cell joins the era prefix, the typed text and a suffix; for example,
        ' Txt_Heisei.Text of 27 gives 平成27年度. The text box content is copied exactly as typed.
        TempRange = Sheet.Range(Chug_NenCell_Range)
        TempRange.Value = "平成" & Me.Txt_Heisei.Text & "年度"
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_GakkiCell_Range)
        ' Only the value 1 selects 前期; every other value of ZenkiKouki writes 後期, using the same
        ' test that later chooses the attendance layout.
        If ZenkiKouki = 1 Then
            TempRange.Value = "前期"
        Else
            TempRange.Value = "後期"
        End If
        MRComObject(TempRange, False)

        ' Relative progress steps: 2 here, 2 more after the identity cells, then 1 per checkbox,
        ' 18 in all before the bar is set absolutely to 90.
        PB.Value += 2
        PB.Refresh()
        ' Grade and class are written as strings via CStr of their Decimal values, so a
        ' NumericUpDown showing 3 puts the text 3 in the cell.
        TempRange = Sheet.Range(Chug_GaknenCell_Range)
        TempRange.Value = CStr(Me.Num_Gakunen.Value)
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_KumiCell_Range)
        TempRange.Value = CStr(Me.Num_Kumi.Value)
        MRComObject(TempRange, False)
        ' The number written here is the rounded integer from the top of the method, not the raw
        ' control value.
        TempRange = Sheet.Range(Chug_SyubanCell_Range)
        TempRange.Value = CStr(Syuban)
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_NameCell_Range)
        TempRange.Value = Me.TextBox1.Text
        MRComObject(TempRange, False)


        PB.Value += 2
        PB.Refresh()
        ' Ten checkboxes ChBox_Kou1 to ChBox_Kou10 map in order to ten cell addresses, each
        ' address stored as two consecutive entries of Chug_KouRange_Array.
        For InI = 1 To 10 Step 1
            Dim Index As Integer
            ' Index selects the pair of entries for this checkbox: InI 1 gives 0 and 1, InI 2
            ' gives 2 and 3, and InI 10 gives 18 and 19, so the array needs at least 20 entries.
            Index = InI * 2 - 2
            KouChBox = "ChBox_Kou" & CStr(InI)
            ' The two entries are concatenated into a single address string before Sheet.Range
            ' resolves it.
            TempRange = Sheet.Range(Chug_KouRange_Array(Index) & Chug_KouRange_Array(Index + 1))
            ' A ticked box writes the mark ○. An unticked one writes an empty string, so a mark
            ' left from an earlier save is cleared rather than kept.
            If ControlItem.Item(KouChBox).Checked = True Then
                TempRange.Value = "○"
            Else
                TempRange.Value = ""
            End If
            MRComObject(TempRange, False)
            ' One progress step per checkbox, ten in this loop and four in the next.
            PB.Value += 1
            PB.Refresh()
        Next

        ''150922
        For InI = 1 To 4 Step 1
            Dim Index As Integer
            ' Same pairing as the loop above: InI 1 to 4 gives Index 0, 2, 4 and 6, so
            ' Chug_TokuRange_Array needs at least 8 entries.
            Index = InI * 2 - 2
            TokuChBox = "ChBox_Toku" & CStr(InI)
            ' For the third item, when Gak_nin shows exactly 3年生用, the cell at Chug_Toku3_Range is
            ' always blanked and ChBox_Toku3 is not read, so that tick never reaches the sheet.
            ' Any other text takes the normal path. And is not short-circuiting, but both tests
            ' here are side-effect free.
            If InI = 3 And Me.Gak_nin.Text = "3年生用" Then
                TempRange = Sheet.Range(Chug_Toku3_Range)
                TempRange.Value = ""
            Else
                TempRange = Sheet.Range(Chug_TokuRange_Array(Index) & Chug_TokuRange_Array(Index + 1))
                If ControlItem.Item(TokuChBox).Checked = True Then
                    TempRange.Value = "○"
                Else
                    TempRange.Value = ""
                End If
            End If

            ' Whichever branch ran, TempRange holds exactly one range at this point, and it is
            ' passed to MRComObject once per iteration.
            MRComObject(TempRange, False)
            PB.Value += 1
            PB.Refresh()
        Next

        ' The four free-text boxes are copied verbatim, with no trimming, into their own cells.
        TempRange = Sheet.Range(Chug_KouShoken_Range)
        TempRange.Value = Me.TxtBox_KouSyo.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_TokuShoken_Range)
        TempRange.Value = Me.TxtBox_TokuSyo.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_SougouShoken_Range)
        TempRange.Value = Me.TxtBox_Sougou.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_GakuShoken_Range)
        TempRange.Value = Me.TxtBox_KakuKyoSyo.Text
        MRComObject(TempRange, False)

        ' From here, progress is set absolutely: 90 now, 92 after the Sya row, then two relative
        ' steps of 2 reach 96 before the attendance block. The two further steps of 2 in either
        ' branch land on exactly 100.
        PB.Value = 90
        PB.Refresh()

        ' Subject values come from the LblSei_ labels, five for Koku and four for each later
        ' subject. Whatever a label displays, including an empty string, overwrites its cell.
        TempRange = Sheet.Range(Chug_Koku1_Range)
        TempRange.Value = Me.LblSei_Koku1.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Koku2_Range)
        TempRange.Value = Me.LblSei_Koku2.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Koku3_Range)
        TempRange.Value = Me.LblSei_Koku3.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Koku4_Range)
        TempRange.Value = Me.LblSei_Koku4.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Koku5_Range)
        TempRange.Value = Me.LblSei_Koku5.Text
        MRComObject(TempRange, False)

        ' Same one-label-per-cell pattern as Koku, with four cells instead of five.
        TempRange = Sheet.Range(Chug_Sya1_Range)
        TempRange.Value = Me.LblSei_Sya1.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Sya2_Range)
        TempRange.Value = Me.LblSei_Sya2.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Sya3_Range)
        TempRange.Value = Me.LblSei_Sya3.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Sya4_Range)
        TempRange.Value = Me.LblSei_Sya4.Text
        MRComObject(TempRange, False)

        ' Only progress moves here; San and Rika follow the same four-label pattern.
        PB.Value = 92
        PB.Refresh()

        TempRange = Sheet.Range(Chug_San1_Range)
        TempRange.Value = Me.LblSei_San1.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_San2_Range)
        TempRange.Value = Me.LblSei_San2.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_San3_Range)
        TempRange.Value = Me.LblSei_San3.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_San4_Range)
        TempRange.Value = Me.LblSei_San4.Text
        MRComObject(TempRange, False)

        TempRange = Sheet.Range(Chug_Rika1_Range)
        TempRange.Value = Me.LblSei_Rika1.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Rika2_Range)
        TempRange.Value = Me.LblSei_Rika2.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Rika3_Range)
        TempRange.Value = Me.LblSei_Rika3.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Rika4_Range)
        TempRange.Value = Me.LblSei_Rika4.Text
        MRComObject(TempRange, False)
        ' Relative step from 92 to 94.
        PB.Value += 2
        PB.Refresh()

        ' Music and art share one progress step. The art cells use Zu range names, while the
        ' labels are named Zuga.
        TempRange = Sheet.Range(Chug_On1_Range)
        TempRange.Value = Me.LblSei_On1.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_On2_Range)
        TempRange.Value = Me.LblSei_On2.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_On3_Range)
        TempRange.Value = Me.LblSei_On3.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_On4_Range)
        TempRange.Value = Me.LblSei_On4.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Zu1_Range)
        TempRange.Value = Me.LblSei_Zuga1.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Zu2_Range)
        TempRange.Value = Me.LblSei_Zuga2.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Zu3_Range)
        TempRange.Value = Me.LblSei_Zuga3.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Zu4_Range)
        TempRange.Value = Me.LblSei_Zuga4.Text
        MRComObject(TempRange, False)
        ' Relative step from 94 to 96.
        PB.Value += 2
        PB.Refresh()

        ' Tai is the last subject row; no progress step follows it before the attendance branch.
        TempRange = Sheet.Range(Chug_Tai1_Range)
        TempRange.Value = Me.LblSei_Tai1.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Tai2_Range)
        TempRange.Value = Me.LblSei_Tai2.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Tai3_Range)
        TempRange.Value = Me.LblSei_Tai3.Text
        MRComObject(TempRange, False)
        TempRange = Sheet.Range(Chug_Tai4_Range)
        TempRange.Value = Me.LblSei_Tai4.Text
        MRComObject(TempRange, False)

        ' TempFont is reused for each of the four attendance rows, and it is always passed to
        ' MRComObject before the Range it came from.
        Dim TempFont As Excel.Font
        ' With ZenkiKouki = 1, only the month cells numbered 4 to 9 are filled, from the labels,
        ' and cells 10, 11, 12, 1, 2 and 3 keep whatever the sheet already held. Any other value
        ' fills all twelve, taking 4 to 9 from values stored on the form and 10 through 3 from
        ' those same labels.
        If ZenkiKouki = 1 Then
            TempRange = Sheet.Range(Chug_NissJyugyo4_Range)
            ' In this branch, Lb_JyuMan4 to Lb_JyuMan9 line up one to one with month cells 4 to 9.
            TempRange.Value = Me.Lb_JyuMan4.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo5_Range)
            TempRange.Value = Me.Lb_JyuMan5.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo6_Range)
            TempRange.Value = Me.Lb_JyuMan6.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo7_Range)
            TempRange.Value = Me.Lb_JyuMan7.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo8_Range)
            TempRange.Value = Me.Lb_JyuMan8.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo9_Range)
            TempRange.Value = Me.Lb_JyuMan9.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyoKei_Range)
            ' The total is a live formula spanning from the month-4 address to the month-3 address
            ' as one range; with hypothetical addresses C20 and N20, the text would be
            ' =SUM(C20:N20). The span also covers the 10 to 3 cells, which this branch leaves as
            ' they were.
            TempRange.Formula = "=SUM(" & Chug_NissJyugyo4_Range & ":" & Chug_NissJyugyo3_Range & ")"
            MRComObject(TempRange, False)

            ' Range(cell1, cell2) covers the full rectangle between the month-4 cell and the total
            ' cell, so the font change reaches every month cell and the total.
            TempRange = Sheet.Range(Chug_NissJyugyo4_Range, Chug_NissJyugyoKei_Range)
            TempFont = TempRange.Font
            TempFont.Name = "ＭＳ ゴシック"
            ' The Font is a separate COM object obtained from the range, so it is handed over
            ' first, then the range that produced it.
            MRComObject(TempFont, False)
            MRComObject(TempRange, False)

            ' First of the two relative steps in this branch, 96 to 98.
            PB.Value += 2
            PB.Refresh()
            ' Same layout as the Jyugyo row: six labels into months 4 to 9, a SUM total, then the
            ' font.
            TempRange = Sheet.Range(Chug_NissSyutei4_Range)
            TempRange.Value = Me.Lb_SyuteiMan4.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei5_Range)
            TempRange.Value = Me.Lb_SyuteiMan5.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei6_Range)
            TempRange.Value = Me.Lb_SyuteiMan6.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei7_Range)
            TempRange.Value = Me.Lb_SyuteiMan7.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei8_Range)
            TempRange.Value = Me.Lb_SyuteiMan8.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei9_Range)
            TempRange.Value = Me.Lb_SyuteiMan9.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyuteiKei_Range)
            ' Same span rule as the Jyugyo total, so any existing values in the Syutei 10 to 3
            ' cells are included.
            TempRange.Formula = "=SUM(" & Chug_NissSyutei4_Range & ":" & Chug_NissSyutei3_Range & ")"
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissSyutei4_Range, Chug_NissSyuteiKei_Range)
            TempFont = TempRange.Font
            TempFont.Name = "ＭＳ ゴシック"
            MRComObject(TempFont, False)
            MRComObject(TempRange, False)

            ' Second relative step, 98 to 100.
            PB.Value += 2
            PB.Refresh()
            TempRange = Sheet.Range(Chug_NissKesseki4_Range)
            TempRange.Value = Me.Lb_KesMan4.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki5_Range)
            TempRange.Value = Me.Lb_KesMan5.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki6_Range)
            TempRange.Value = Me.Lb_KesMan6.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki7_Range)
            TempRange.Value = Me.Lb_KesMan7.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki8_Range)
            TempRange.Value = Me.Lb_KesMan8.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki9_Range)
            TempRange.Value = Me.Lb_KesMan9.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKessekiKei_Range)
            ' The Kesseki total follows the same pattern and the same span rule.
            TempRange.Formula = "=SUM(" & Chug_NissKesseki4_Range & ":" & Chug_NissKesseki3_Range & ")"
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissKesseki4_Range, Chug_NissKessekiKei_Range)
            TempFont = TempRange.Font
            TempFont.Name = "ＭＳ ゴシック"
            MRComObject(TempFont, False)
            MRComObject(TempRange, False)


            ' No progress step precedes this last row in either branch; the bar already reached
            ' 100 through the two steps taken.
            TempRange = Sheet.Range(Chug_NissSyusseki4_Range)
            TempRange.Value = Me.Lb_SyuMan4.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki5_Range)
            TempRange.Value = Me.Lb_SyuMan5.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki6_Range)
            TempRange.Value = Me.Lb_SyuMan6.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki7_Range)
            TempRange.Value = Me.Lb_SyuMan7.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki8_Range)
            TempRange.Value = Me.Lb_SyuMan8.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki9_Range)
            TempRange.Value = Me.Lb_SyuMan9.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyussekiKei_Range)
            ' As with the other rows, this total spans all twelve month cells, although only six
            ' were written here.
            TempRange.Formula = "=SUM(" & Chug_NissSyusseki4_Range & ":" & Chug_NissSyusseki3_Range & ")"
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissSyusseki4_Range, Chug_NissSyussekiKei_Range)
            TempFont = TempRange.Font
            TempFont.Name = "ＭＳ ゴシック"
            MRComObject(TempFont, False)
            MRComObject(TempRange, False)
        Else

            ' In this branch, months 4 to 9 come from the form members Jyu4Gatsu to Jyu9Gatsu
            ' rather than labels, and each is assigned to Value as is.
            TempRange = Sheet.Range(Chug_NissJyugyo4_Range)
            TempRange.Value = Me.Jyu4Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo5_Range)
            TempRange.Value = Me.Jyu5Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo6_Range)
            TempRange.Value = Me.Jyu6Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo7_Range)
            TempRange.Value = Me.Jyu7Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo8_Range)
            TempRange.Value = Me.Jyu8Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo9_Range)
            TempRange.Value = Me.Jyu9Gatsu
            MRComObject(TempRange, False)

            ' The labels shift onto the later months: Lb_JyuMan4 goes to month 10, 5 to 11, 6 to
            ' 12, 7 to 1, 8 to 2 and 9 to 3. The label numbered n carries month n+6, wrapped past
            ' 12, so 7+6=13 becomes 1.
            TempRange = Sheet.Range(Chug_NissJyugyo10_Range)
            TempRange.Value = Me.Lb_JyuMan4.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo11_Range)
            TempRange.Value = Me.Lb_JyuMan5.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo12_Range)
            TempRange.Value = Me.Lb_JyuMan6.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo1_Range)
            TempRange.Value = Me.Lb_JyuMan7.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo2_Range)
            TempRange.Value = Me.Lb_JyuMan8.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyo3_Range)
            TempRange.Value = Me.Lb_JyuMan9.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissJyugyoKei_Range)
            ' The formula is the same as in the other branch, but here all twelve cells in the
            ' span were written just above.
            TempRange.Formula = "=SUM(" & Chug_NissJyugyo4_Range & ":" & Chug_NissJyugyo3_Range & ")"
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissJyugyo4_Range, Chug_NissJyugyoKei_Range)
            TempFont = TempRange.Font
            TempFont.Name = "ＭＳ ゴシック"
            MRComObject(TempFont, False)
            MRComObject(TempRange, False)

            ' First relative step in this branch, 96 to 98.
            PB.Value += 2
            PB.Refresh()
            TempRange = Sheet.Range(Chug_NissSyutei4_Range)
            ' Syutei4 to Syutei9 fill months 4 to 9 of this row, mirroring the Jyu*Gatsu members
            ' above.
            TempRange.Value = Me.Syutei4
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei5_Range)
            TempRange.Value = Me.Syutei5
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei6_Range)
            TempRange.Value = Me.Syutei6
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei7_Range)
            TempRange.Value = Me.Syutei7
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei8_Range)
            TempRange.Value = Me.Syutei8
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei9_Range)
            TempRange.Value = Me.Syutei9
            MRComObject(TempRange, False)

            ' Same label shift as for Jyugyo: Lb_SyuteiMan4 lands on month 10, and Lb_SyuteiMan9
            ' on month 3.
            TempRange = Sheet.Range(Chug_NissSyutei10_Range)
            TempRange.Value = Me.Lb_SyuteiMan4.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei11_Range)
            TempRange.Value = Me.Lb_SyuteiMan5.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei12_Range)
            TempRange.Value = Me.Lb_SyuteiMan6.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei1_Range)
            TempRange.Value = Me.Lb_SyuteiMan7.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei2_Range)
            TempRange.Value = Me.Lb_SyuteiMan8.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyutei3_Range)
            TempRange.Value = Me.Lb_SyuteiMan9.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyuteiKei_Range)
            ' The Syutei total covers all twelve Syutei cells written in this branch.
            TempRange.Formula = "=SUM(" & Chug_NissSyutei4_Range & ":" & Chug_NissSyutei3_Range & ")"
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissSyutei4_Range, Chug_NissSyuteiKei_Range)
            TempFont = TempRange.Font
            TempFont.Name = "ＭＳ ゴシック"
            MRComObject(TempFont, False)
            MRComObject(TempRange, False)

            ' Second relative step, 98 to 100.
            PB.Value += 2
            PB.Refresh()
            TempRange = Sheet.Range(Chug_NissKesseki4_Range)
            ' Kes4Gatsu to Kes9Gatsu fill months 4 to 9 of the Kesseki row.
            TempRange.Value = Me.Kes4Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki5_Range)
            TempRange.Value = Me.Kes5Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki6_Range)
            TempRange.Value = Me.Kes6Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki7_Range)
            TempRange.Value = Me.Kes7Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki8_Range)
            TempRange.Value = Me.Kes8Gatsu
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki9_Range)
            TempRange.Value = Me.Kes9Gatsu
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissKesseki10_Range)
            ' Same shift again: Lb_KesMan4 goes to month 10, through Lb_KesMan9 to month 3.
            TempRange.Value = Me.Lb_KesMan4.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki11_Range)
            TempRange.Value = Me.Lb_KesMan5.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki12_Range)
            TempRange.Value = Me.Lb_KesMan6.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki1_Range)
            TempRange.Value = Me.Lb_KesMan7.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki2_Range)
            TempRange.Value = Me.Lb_KesMan8.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKesseki3_Range)
            TempRange.Value = Me.Lb_KesMan9.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissKessekiKei_Range)
            ' Total for the Kesseki row over all twelve cells.
            TempRange.Formula = "=SUM(" & Chug_NissKesseki4_Range & ":" & Chug_NissKesseki3_Range & ")"
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissKesseki4_Range, Chug_NissKessekiKei_Range)
            TempFont = TempRange.Font
            TempFont.Name = "ＭＳ ゴシック"
            MRComObject(TempFont, False)
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissSyusseki4_Range)
            ' Syuseki4 to Syuseki9 fill months 4 to 9 of the row whose ranges are named Syusseki.
            TempRange.Value = Me.Syuseki4
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki5_Range)
            TempRange.Value = Me.Syuseki5
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki6_Range)
            TempRange.Value = Me.Syuseki6
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki7_Range)
            TempRange.Value = Me.Syuseki7
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki8_Range)
            TempRange.Value = Me.Syuseki8
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki9_Range)
            TempRange.Value = Me.Syuseki9
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki10_Range)
            ' Same shift for the last row: Lb_SyuMan4 goes to month 10, through Lb_SyuMan9 to
            ' month 3.
            TempRange.Value = Me.Lb_SyuMan4.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki11_Range)
            TempRange.Value = Me.Lb_SyuMan5.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki12_Range)
            TempRange.Value = Me.Lb_SyuMan6.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki1_Range)
            TempRange.Value = Me.Lb_SyuMan7.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki2_Range)
            TempRange.Value = Me.Lb_SyuMan8.Text
            MRComObject(TempRange, False)
            TempRange = Sheet.Range(Chug_NissSyusseki3_Range)
            TempRange.Value = Me.Lb_SyuMan9.Text
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissSyussekiKei_Range)
            ' Last total; after it, the font is set over the same rectangle as for the other three
            ' rows.
            TempRange.Formula = "=SUM(" & Chug_NissSyusseki4_Range & ":" & Chug_NissSyusseki3_Range & ")"
            MRComObject(TempRange, False)

            TempRange = Sheet.Range(Chug_NissSyusseki4_Range, Chug_NissSyussekiKei_Range)
            TempFont = TempRange.Font
            TempFont.Name = "ＭＳ ゴシック"
            MRComObject(TempFont, False)
            MRComObject(TempRange, False)
        End If
        ' Set absolutely, whatever the running value. In both branches the steps above already sum
        ' to 100, so this line only matters if those steps change, and only if no earlier step has
        ' gone past Maximum.
        PB.Value = 100
        PB.Refresh()

    End Sub

End Class
