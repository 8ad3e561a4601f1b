' Copies the values shown on this form into one worksheet of an Excel workbook the caller has
' already opened. It writes header fields, check marks for two groups of check boxes, three
' remarks text boxes, the LblSei_ label texts and four monthly tables, each with a SUM total cell.
' Btn_Save_Sheet3_Teig advances a ProgressBar supplied by the caller as it works. Every Range and
' Font it takes from Excel is passed to MRComObject before the variable is reused. ZenkiKouki
' decides whether the monthly labels go to the cells suffixed 4 to 9 or to the cells suffixed 10
' to 12 and 1 to 3.
Imports Microsoft.Office.Interop
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Btn_Save_Sheet3_Teig"
    ''' <summary>
    ''' Fills Sheet cell by cell, using addresses held in the Teig_ range fields and arrays, so
    ''' every one of those addresses must be valid on this sheet. The progress bar gets relative
    ''' steps first, then is set to 90, then gets steps that add 10 more. PB.Maximum must therefore
    ''' be at least 100, or a later += fails with ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub Btn_Save_Sheet3_Teig(ByVal App As Excel.Application, _
                                            ByVal Book As Excel.Workbook, _
                                            ByVal Sheet As Excel.Worksheet, _
                                            ByVal PB As System.Windows.Forms.ProgressBar)

        ' A name that is not in the table comes back as Nothing, and the late-bound .Checked on it
        ' then throws, so every check box name built in the two loops below must exist on the
        ' form.
        Dim Control_Collection As Hashtable = CreateControlCollection(Me) 'コントロールコレクション取得(名前から取得する為)
        Dim F_idx As Integer
        Dim ChBox_Name As String
        ' CType rounds a fractional Decimal to the nearest integer with halves going to even, so
        ' 2.5 becomes 2; the result is written as text further down.
        Dim syubanint As Integer = CType(NumericUpDown1.Value, Integer)
        Dim Exc_Range As Excel.Range
        Dim Exc_Font As Excel.Font

        'ヘッダー関連
        Exc_Range = Sheet.Range(Teig_NenCell_Range)
        ' The year cell is built from the text box as typed, so an entry of 28 gives 平成28年度 and an
        ' empty box gives 平成年度.
        Exc_Range.Value() = "平成" & Txt_Heisei.Text & "年度"
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_GakkiCell_Range)
        ' Only the value 1 selects 前期; any other value, 0 included, writes 後期. The same test later
        ' chooses which monthly layout is used.
        If (ZenkiKouki = 1) Then
            Exc_Range.Value = "前期"
        Else
            Exc_Range.Value = "後期"
        End If
        MRComObject(Exc_Range, False)

        ' Relative steps before the fixed 90 add 2+2+10+3+1 = 18 to whatever value the bar had on
        ' entry.
        PB.Value += 2
        PB.Refresh()

        Exc_Range = Sheet.Range(Teig_GaknenCell_Range)
        Exc_Range.Value = CType(Num_Gakunen.Value, String)
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_KumiCell_Range)
        Exc_Range.Value = CType(Num_Kumi.Value, String)
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_SyubanCell_Range)
        Exc_Range.Value = CType(syubanint, String)
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_NameCell_Range)
        Exc_Range.Value = TextBox1.Text
        MRComObject(Exc_Range, False)

        PB.Value += 2
        PB.Refresh()

        ' Each of the ten check boxes owns two consecutive entries in Teig_KouRange_Array, and
        ' those two entries together make up its cell address.
        For i As Integer = 1 To 10

            ' i=1 gives indices 0 and 1, and i=10 gives 18 and 19, so the array needs at least 20
            ' entries.
            F_idx = (i * 2) - 2 'レンジ用インデックス

            ChBox_Name = "ChBox_Kou" & CType(i, String)
            ' The two array entries are concatenated into a single string with no separator before
            ' it is passed to Range.
            Exc_Range = Sheet.Range(Teig_KouRange_Array(F_idx) & Teig_KouRange_Array(F_idx + 1))
            ' An unchecked box writes an empty string, so a mark left in the cell from an earlier
            ' save is cleared.
            If Control_Collection.Item(ChBox_Name).Checked = True Then
                Exc_Range.Value = "○"
            Else
                Exc_Range.Value = ""
            End If
            MRComObject(Exc_Range, False)

            PB.Value += 1
            PB.Refresh()
        Next

        For i As Integer = 1 To 4

            ' The skip happens before the progress step, so this loop raises the bar by 3 rather
            ' than 4.
            If i = 3 Then 'リハビリはスキップ、次へ移る
                Continue For
            ElseIf i = 4 Then
                ' For i=4 this yields (3*2)-2 = 4, the pair i=3 would have used, so the pairs stay
                ' packed: i=1 uses 0 and 1, i=2 uses 2 and 3, i=4 uses 4 and 5, and
                ' Teig_TokuRange_Array needs only six entries.
                F_idx = ((i - 1) * 2) - 2 'レンジ用インデックス
            Else
                F_idx = (i * 2) - 2 'レンジ用インデックス
            End If

            ' ChBox_Toku3 is never looked up, so it does not need to be present in the control
            ' table.
            ChBox_Name = "ChBox_Toku" & CType(i, String)
            Exc_Range = Sheet.Range(Teig_TokuRange_Array(F_idx) & Teig_TokuRange_Array(F_idx + 1))
            If Control_Collection.Item(ChBox_Name).Checked = True Then
                Exc_Range.Value = "○"
            Else
                Exc_Range.Value = ""
            End If
            MRComObject(Exc_Range, False)

            PB.Value += 1
            PB.Refresh()
        Next

        ' The three remarks text boxes are written verbatim, line breaks included, one per range.
        Exc_Range = Sheet.Range(Teig_KouShoken_Range)
        Exc_Range.Value = TxtBox_KouSyo.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_TokuShoken_Range)
        Exc_Range.Value = TxtBox_TokuSyo.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_GakuShoken_Range)
        Exc_Range.Value = TxtBox_KakuKyoSyo.Text
        MRComObject(Exc_Range, False)

        PB.Value += 1
        PB.Refresh()

        ' Each LblSei_ label is copied as text into its own range, so an empty label blanks its
        ' cell.
        Exc_Range = Sheet.Range(Teig_Koku1_Range)
        Exc_Range.Value = LblSei_Koku1.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Koku2_Range)
        Exc_Range.Value = LblSei_Koku2.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Koku3_Range)
        Exc_Range.Value = LblSei_Koku3.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Koku4_Range)
        Exc_Range.Value = LblSei_Koku4.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Koku5_Range)
        Exc_Range.Value = LblSei_Koku5.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_San1_Range)
        Exc_Range.Value = LblSei_San1.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_San2_Range)
        Exc_Range.Value = LblSei_San2.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_San3_Range)
        Exc_Range.Value = LblSei_San3.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_San4_Range)
        Exc_Range.Value = LblSei_San4.Text
        MRComObject(Exc_Range, False)

        ' This is an absolute value rather than a step, so the bar shows 90 here whatever the
        ' earlier steps reached.
        PB.Value = 90
        PB.Refresh()

        Exc_Range = Sheet.Range(Teig_Sei1_Range)
        Exc_Range.Value = LblSei_Sei1.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Sei2_Range)
        Exc_Range.Value = LblSei_Sei2.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Sei3_Range)
        Exc_Range.Value = LblSei_Sei3.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_On1_Range)
        Exc_Range.Value = LblSei_On1.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_On2_Range)
        Exc_Range.Value = LblSei_On2.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_On3_Range)
        Exc_Range.Value = LblSei_On3.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_On4_Range)
        Exc_Range.Value = LblSei_On4.Text
        MRComObject(Exc_Range, False)

        PB.Value += 2
        PB.Refresh()

        ' The LblSei_Zuga labels feed the Teig_Zu ranges; the two name stems differ, but each
        ' number is matched to the same number.
        Exc_Range = Sheet.Range(Teig_Zu1_Range)
        Exc_Range.Value = LblSei_Zuga1.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Zu2_Range)
        Exc_Range.Value = LblSei_Zuga2.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Zu3_Range)
        Exc_Range.Value = LblSei_Zuga3.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Zu4_Range)
        Exc_Range.Value = LblSei_Zuga4.Text
        MRComObject(Exc_Range, False)

        PB.Value += 2
        PB.Refresh()

        Exc_Range = Sheet.Range(Teig_Tai1_Range)
        Exc_Range.Value = LblSei_Tai1.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Tai2_Range)
        Exc_Range.Value = LblSei_Tai2.Text
        MRComObject(Exc_Range, False)

        Exc_Range = Sheet.Range(Teig_Tai3_Range)
        Exc_Range.Value = LblSei_Tai3.Text
        MRComObject(Exc_Range, False)

        ' First layout: the six monthly labels fill the cells suffixed 4 to 9, and the cells
        ' suffixed 10 to 12 and 1 to 3 are not written in this branch.
        If ZenkiKouki = 1 Then

            ' Lb_JyuMan4 to Lb_JyuMan9 go to cells 4 to 9 in the same numeric order.
            Exc_Range = Sheet.Range(Teig_NissJyugyo4_Range)
            Exc_Range.Value = Lb_JyuMan4.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo5_Range)
            Exc_Range.Value = Lb_JyuMan5.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo6_Range)
            Exc_Range.Value = Lb_JyuMan6.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo7_Range)
            Exc_Range.Value = Lb_JyuMan7.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo8_Range)
            Exc_Range.Value = Lb_JyuMan8.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo9_Range)
            Exc_Range.Value = Lb_JyuMan9.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyoKei_Range)
            ' The total spans from the cell suffixed 4 to the cell suffixed 3; if those were C5
            ' and N5, the text would be =SUM(C5:N5). Any value the sheet already holds inside that
            ' span, such as in unwritten cells, is counted too.
            Exc_Range.Formula = "=SUM(" & Teig_NissJyugyo4_Range & ":" & Teig_NissJyugyo3_Range & ")"
            MRComObject(Exc_Range, False)

            ' The two-argument Range covers the rectangle from the cell suffixed 4 to the total
            ' cell. The font is set after the values and the formula so that it applies to all of
            ' them.
            Exc_Range = Sheet.Range(Teig_NissJyugyo4_Range, Teig_NissJyugyoKei_Range)
            Exc_Font = Exc_Range.Font
            Exc_Font.Name = "ＭＳ ゴシック"
            ' The Font is handed to MRComObject before the Range it was taken from.
            MRComObject(Exc_Font, False)
            MRComObject(Exc_Range, False)

            PB.Value += 2
            PB.Refresh()

            ' Same pattern as the block above, for the Lb_SyuteiMan labels and the Teig_NissSyutei
            ' cells.
            Exc_Range = Sheet.Range(Teig_NissSyutei4_Range)
            Exc_Range.Value = Lb_SyuteiMan4.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei5_Range)
            Exc_Range.Value = Lb_SyuteiMan5.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei6_Range)
            Exc_Range.Value = Lb_SyuteiMan6.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei7_Range)
            Exc_Range.Value = Lb_SyuteiMan7.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei8_Range)
            Exc_Range.Value = Lb_SyuteiMan8.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei9_Range)
            Exc_Range.Value = Lb_SyuteiMan9.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyuteiKei_Range)
            Exc_Range.Formula = "=SUM(" & Teig_NissSyutei4_Range & ":" & Teig_NissSyutei3_Range & ")"
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei4_Range, Teig_NissSyuteiKei_Range)
            Exc_Font = Exc_Range.Font
            Exc_Font.Name = "ＭＳ ゴシック"
            MRComObject(Exc_Font, False)
            MRComObject(Exc_Range, False)

            PB.Value += 2
            PB.Refresh()

            ' Same pattern for the Lb_KesMan labels and the Teig_NissKesseki cells; no progress
            ' step follows this table.
            Exc_Range = Sheet.Range(Teig_NissKesseki4_Range)
            Exc_Range.Value = Lb_KesMan4.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki5_Range)
            Exc_Range.Value = Lb_KesMan5.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki6_Range)
            Exc_Range.Value = Lb_KesMan6.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki7_Range)
            Exc_Range.Value = Lb_KesMan7.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki8_Range)
            Exc_Range.Value = Lb_KesMan8.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki9_Range)
            Exc_Range.Value = Lb_KesMan9.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKessekiKei_Range)
            Exc_Range.Formula = "=SUM(" & Teig_NissKesseki4_Range & ":" & Teig_NissKesseki3_Range & ")"
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki4_Range, Teig_NissKessekiKei_Range)
            Exc_Font = Exc_Range.Font
            Exc_Font.Name = "ＭＳ ゴシック"
            MRComObject(Exc_Font, False)
            MRComObject(Exc_Range, False)

            ' Same pattern for the Lb_SyuMan labels and the Teig_NissSyusseki cells. With no step
            ' after either of the last two tables, each branch adds 4 to the bar.
            Exc_Range = Sheet.Range(Teig_NissSyusseki4_Range)
            Exc_Range.Value = Lb_SyuMan4.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki5_Range)
            Exc_Range.Value = Lb_SyuMan5.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki6_Range)
            Exc_Range.Value = Lb_SyuMan6.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki7_Range)
            Exc_Range.Value = Lb_SyuMan7.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki8_Range)
            Exc_Range.Value = Lb_SyuMan8.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki9_Range)
            Exc_Range.Value = Lb_SyuMan9.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyussekiKei_Range)
            Exc_Range.Formula = "=SUM(" & Teig_NissSyusseki4_Range & ":" & Teig_NissSyusseki3_Range & ")"
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki4_Range, Teig_NissSyussekiKei_Range)
            Exc_Font = Exc_Range.Font
            Exc_Font.Name = "ＭＳ ゴシック"
            MRComObject(Exc_Font, False)
            MRComObject(Exc_Range, False)

        Else

            ' Second layout: the cells suffixed 4 to 9 take the form's stored Jyu4Gatsu to
            ' Jyu9Gatsu values, and the six labels move on to the cells suffixed 10 to 12 and 1 to
            ' 3.
            Exc_Range = Sheet.Range(Teig_NissJyugyo4_Range)
            Exc_Range.Value = Jyu4Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo5_Range)
            Exc_Range.Value = Jyu5Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo6_Range)
            Exc_Range.Value = Jyu6Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo7_Range)
            Exc_Range.Value = Jyu7Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo8_Range)
            Exc_Range.Value = Jyu8Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo9_Range)
            Exc_Range.Value = Jyu9Gatsu
            MRComObject(Exc_Range, False)

            ' The label index and the cell index differ by six months here: Lb_JyuMan4 goes to
            ' cell 10, Lb_JyuMan7 goes to cell 1, and Lb_JyuMan9 goes to cell 3.
            Exc_Range = Sheet.Range(Teig_NissJyugyo10_Range)
            Exc_Range.Value = Lb_JyuMan4.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo11_Range)
            Exc_Range.Value = Lb_JyuMan5.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo12_Range)
            Exc_Range.Value = Lb_JyuMan6.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo1_Range)
            Exc_Range.Value = Lb_JyuMan7.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo2_Range)
            Exc_Range.Value = Lb_JyuMan8.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo3_Range)
            Exc_Range.Value = Lb_JyuMan9.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyoKei_Range)
            ' The formula text is identical to the first branch, so the total covers the same
            ' span, and here every cell in it has been written.
            Exc_Range.Formula = "=SUM(" & Teig_NissJyugyo4_Range & ":" & Teig_NissJyugyo3_Range & ")"
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissJyugyo4_Range, Teig_NissJyugyoKei_Range)
            Exc_Font = Exc_Range.Font
            Exc_Font.Name = "ＭＳ ゴシック"
            MRComObject(Exc_Font, False)
            MRComObject(Exc_Range, False)

            PB.Value += 2
            PB.Refresh()

            ' Stored values Syutei4 to Syutei9 fill cells 4 to 9, and Lb_SyuteiMan4 to
            ' Lb_SyuteiMan9 then fill cells 10, 11, 12, 1, 2 and 3 in that order.
            Exc_Range = Sheet.Range(Teig_NissSyutei4_Range)
            Exc_Range.Value = Syutei4
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei5_Range)
            Exc_Range.Value = Syutei5
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei6_Range)
            Exc_Range.Value = Syutei6
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei7_Range)
            Exc_Range.Value = Syutei7
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei8_Range)
            Exc_Range.Value = Syutei8
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei9_Range)
            Exc_Range.Value = Syutei9
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei10_Range)
            Exc_Range.Value = Lb_SyuteiMan4.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei11_Range)
            Exc_Range.Value = Lb_SyuteiMan5.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei12_Range)
            Exc_Range.Value = Lb_SyuteiMan6.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei1_Range)
            Exc_Range.Value = Lb_SyuteiMan7.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei2_Range)
            Exc_Range.Value = Lb_SyuteiMan8.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei3_Range)
            Exc_Range.Value = Lb_SyuteiMan9.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyuteiKei_Range)
            Exc_Range.Formula = "=SUM(" & Teig_NissSyutei4_Range & ":" & Teig_NissSyutei3_Range & ")"
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyutei4_Range, Teig_NissSyuteiKei_Range)
            Exc_Font = Exc_Range.Font
            Exc_Font.Name = "ＭＳ ゴシック"
            MRComObject(Exc_Font, False)
            MRComObject(Exc_Range, False)

            PB.Value += 2
            PB.Refresh()

            ' Stored values Kes4Gatsu to Kes9Gatsu fill cells 4 to 9, and Lb_KesMan4 to Lb_KesMan9
            ' then fill cells 10 to 3 with the same shift as above.
            Exc_Range = Sheet.Range(Teig_NissKesseki4_Range)
            Exc_Range.Value = Kes4Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki5_Range)
            Exc_Range.Value = Kes5Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki6_Range)
            Exc_Range.Value = Kes6Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki7_Range)
            Exc_Range.Value = Kes7Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki8_Range)
            Exc_Range.Value = Kes8Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki9_Range)
            Exc_Range.Value = Kes9Gatsu
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki10_Range)
            Exc_Range.Value = Lb_KesMan4.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki11_Range)
            Exc_Range.Value = Lb_KesMan5.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki12_Range)
            Exc_Range.Value = Lb_KesMan6.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki1_Range)
            Exc_Range.Value = Lb_KesMan7.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki2_Range)
            Exc_Range.Value = Lb_KesMan8.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki3_Range)
            Exc_Range.Value = Lb_KesMan9.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKessekiKei_Range)
            Exc_Range.Formula = "=SUM(" & Teig_NissKesseki4_Range & ":" & Teig_NissKesseki3_Range & ")"
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissKesseki4_Range, Teig_NissKessekiKei_Range)
            Exc_Font = Exc_Range.Font
            Exc_Font.Name = "ＭＳ ゴシック"
            MRComObject(Exc_Font, False)
            MRComObject(Exc_Range, False)

            ' Stored values Syuseki4 to Syuseki9 fill cells 4 to 9, and Lb_SyuMan4 to Lb_SyuMan9
            ' then fill cells 10 to 3 with the same shift.
            Exc_Range = Sheet.Range(Teig_NissSyusseki4_Range)
            Exc_Range.Value = Syuseki4
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki5_Range)
            Exc_Range.Value = Syuseki5
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki6_Range)
            Exc_Range.Value = Syuseki6
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki7_Range)
            Exc_Range.Value = Syuseki7
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki8_Range)
            Exc_Range.Value = Syuseki8
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki9_Range)
            Exc_Range.Value = Syuseki9
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki10_Range)
            Exc_Range.Value = Lb_SyuMan4.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki11_Range)
            Exc_Range.Value = Lb_SyuMan5.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki12_Range)
            Exc_Range.Value = Lb_SyuMan6.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki1_Range)
            Exc_Range.Value = Lb_SyuMan7.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki2_Range)
            Exc_Range.Value = Lb_SyuMan8.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki3_Range)
            Exc_Range.Value = Lb_SyuMan9.Text
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyussekiKei_Range)
            Exc_Range.Formula = "=SUM(" & Teig_NissSyusseki4_Range & ":" & Teig_NissSyusseki3_Range & ")"
            MRComObject(Exc_Range, False)

            Exc_Range = Sheet.Range(Teig_NissSyusseki4_Range, Teig_NissSyussekiKei_Range)
            Exc_Font = Exc_Range.Font
            Exc_Font.Name = "ＭＳ ゴシック"
            MRComObject(Exc_Font, False)
            MRComObject(Exc_Range, False)

        End If

        ' From the fixed 90, the steps are 2 and 2 before the branch, 4 inside it and 2 here,
        ' which brings the bar to 100.
        PB.Value += 2
        PB.Refresh()

    End Sub
#End Region

End Class
