Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits Form

#Region " Excelに記入 "

    '【関数名】
    'Btn_Setting_ExcelWrite
    '【機能】
    '各画面のデータをExcelのデータに上書きする
    '【返り値】
    'なし
    Private Sub Btn_Setting_ExcelWrite(ByVal FilePath As String, ByVal TeiChuKouHantei As Integer, ByVal PB As System.Windows.Forms.ProgressBar)
        ' CreateObject starts its own Excel instance, which stays hidden and is ended by Quit at
        ' the bottom.
        Dim xlApp As Excel.Application = CreateObject("Excel.Application")
        ' Every COM reference the method takes is held in its own variable, declared Nothing up
        ' front, so the Finally block can pass each one to MRComObject whichever point the method
        ' reached before leaving.
        Dim xlWorkBooks As Excel.Workbooks = Nothing
        Dim xlWorkBook As Excel.Workbook = Nothing
        Dim Source_xlWorkSheet As Excel.Worksheet = Nothing
        ' xlCells holds the Cells range of the current sheet. It is switched from sheet 1 to sheet
        ' 2 partway through, while the student sheets are addressed through Range with named
        ' addresses instead.
        Dim xlCells As Excel.Range = Nothing
        ' xlCell is reused for every single-cell write. Each write takes a fresh Range into it and
        ' passes that Range to MRComObject before the next one is taken.
        Dim xlCell As Excel.Range = Nothing

        ' RecordCount is set once, to 44, and is used only as the last row of the sheet-1 loop.
        Dim RecordCount As Integer          'レコード数、レコード終了行番号
        ' i serves both the sheet-1 row loop (4 to 44) and the later sheet-index loop (3 to 42).
        ' The two uses run one after the other and never overlap.
        Dim i As Integer                    'ループ変数

        'Excel非表示
        xlApp.Visible = False

        ' The Catch of this outer Try only turns alerts off and rethrows. Its Finally quits Excel
        ' and passes every reference to MRComObject, so that cleanup runs on success, after a jump
        ' to ExcelClose, and after any exception.
        Try
        'Excelブック open
        xlWorkBooks = xlApp.Workbooks
        ' Open takes FilePath as given. If it throws, the Catch rethrows the exception to the
        ' caller and Save is never reached.
        xlWorkBook = xlWorkBooks.Open(FilePath)

        'フォーカスさせる
        Source_xlWorkSheet = xlWorkBook.Worksheets(1)
        ' Sheet 1 is taken by index, not by name, so the workbook's first sheet is the one
        ' written, whatever it is called.
        xlCells = Source_xlWorkSheet.Cells

        ' ProgBar1 and PB always receive the same values. Refresh repaints each bar at once,
        ' because the UI thread stays inside this method until it finishes.
        ProgBar1.Value = 25
        ProgBar1.Refresh()
        ' PB must accept every value from 25 to 95, and the 40 to 80 range of the loops, because
        ' setting a WinForms ProgressBar's Value outside its Minimum and Maximum throws. Such an
        ' exception would reach the Catch below.
        PB.Value = 25
        PB.Refresh()

        ' Rows 4 to 44 make 41 rows on sheet 1. Columns 57 to 62 (BE to BJ) get JYUGYOU4 to
        ' JYUGYOU9 whichever term is chosen.
        RecordCount = 44
        '受講科目
        For i = 4 To RecordCount
            ' Nothing in the loop body depends on i except the row address, so every row gets the
            ' same six values. That is 41 × 6 = 246 cell writes with the box unchecked and 492
            ' with it checked.
            xlCell = xlCells(i, 57)
            xlCell.Value = Setting.JYUGYOU4
            ' Each Range is passed to MRComObject right after its write, so at most one cell Range
            ' from this loop is held at a time.
            MRComObject(Of Excel.Range)(xlCell, False)
            xlCell = xlCells(i, 58)
            xlCell.Value = Setting.JYUGYOU5
            MRComObject(Of Excel.Range)(xlCell, False)
            xlCell = xlCells(i, 59)
            xlCell.Value = Setting.JYUGYOU6
            MRComObject(Of Excel.Range)(xlCell, False)
            xlCell = xlCells(i, 60)
            xlCell.Value = Setting.JYUGYOU7
            MRComObject(Of Excel.Range)(xlCell, False)
            xlCell = xlCells(i, 61)
            xlCell.Value = Setting.JYUGYOU8
            MRComObject(Of Excel.Range)(xlCell, False)
            xlCell = xlCells(i, 62)
            xlCell.Value = Setting.JYUGYOU9
            MRComObject(Of Excel.Range)(xlCell, False)
            ' With the attendance box checked, the same six values also go into columns 75 to 80
            ' (BW to CB).
            If ChBox_SyussekiMo.Checked = True Then
                xlCell = xlCells(i, 75)
                xlCell.Value = Setting.JYUGYOU4
                MRComObject(Of Excel.Range)(xlCell, False)
                xlCell = xlCells(i, 76)
                xlCell.Value = Setting.JYUGYOU5
                MRComObject(Of Excel.Range)(xlCell, False)
                xlCell = xlCells(i, 77)
                xlCell.Value = Setting.JYUGYOU6
                MRComObject(Of Excel.Range)(xlCell, False)
                xlCell = xlCells(i, 78)
                xlCell.Value = Setting.JYUGYOU7
                MRComObject(Of Excel.Range)(xlCell, False)
                xlCell = xlCells(i, 79)
                xlCell.Value = Setting.JYUGYOU8
                MRComObject(Of Excel.Range)(xlCell, False)
                xlCell = xlCells(i, 80)
                xlCell.Value = Setting.JYUGYOU9
                MRComObject(Of Excel.Range)(xlCell, False)
            End If
        Next

        '平成（年度）入力
        ProgBar1.Value = 30
        ProgBar1.Refresh()
        PB.Value = 30
        PB.Refresh()
        ' An empty year leaves A1 untouched, but sheet 2 and the student sheets still get "平成年度"
        ' with nothing in between.
        If Len(Txt_Heisei.Text) > 0 Then
            ' The Try covers only this write. An error shows the message and then still saves
            ' through ExcelClose.
            Try
                ' A1 receives the year text exactly as typed. Nothing checks that it is numeric.
                xlCell = xlCells(1, 1)
                xlCell.Value = Txt_Heisei.Text
                MRComObject(Of Excel.Range)(xlCell, False)
            Catch ex As Exception
                ' The message shows the exception text raised by the write itself.
                MsgBox("Error!" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
                ' This jump skips B1, C1, E1, all of sheet 2 and every student sheet, so only the
                ' sheet-1 lesson columns written above reach the saved file.
                GoTo ExcelClose
            End Try
        End If

        '前期or後期入力
        ProgBar1.Value = 35
        ProgBar1.Refresh()
        PB.Value = 35
        PB.Refresh()
        ' B1 is fetched before the radio buttons are tested. When neither is checked, the jump
        ' leaves this Range in xlCell, and it reaches MRComObject only in the Finally block.
        xlCell = xlCells(1, 2)
        ' Sheet 1 takes its term from the radio buttons, not from ZenkiKouki.
        If Rad_Zenki.Checked = True Then
            xlCell.Value = "前期"
        ElseIf Rad_Kouki.Checked = True Then
            xlCell.Value = "後期"
        Else
            MsgBox("前期か後期どちらかを選択してください。", MsgBoxStyle.Critical)
            ' Selecting the earlier term leaves a valid choice for the next run. The workbook is
            ' still saved on the way out.
            Rad_Zenki.Checked = True
            ' B1 is not written on this path, so the saved file can hold a newly written A1 next
            ' to whatever term B1 already contained.
            GoTo ExcelClose
        End If
        MRComObject(Of Excel.Range)(xlCell, False)

        '学年入力
        ProgBar1.Value = 40
        ProgBar1.Refresh()
        PB.Value = 40
        PB.Refresh()
        ' Only grades 1 to 6 pass. The same range is checked again before writing sheet 2.
        If Num_Gakunen.Value >= 1 And Num_Gakunen.Value <= 6 Then
            ' C1 gets the control's numeric Value, so a grade of 3 is stored as the number 3, not
            ' as text.
            xlCell = xlCells(1, 3)
            xlCell.Value = Num_Gakunen.Value
            MRComObject(Of Excel.Range)(xlCell, False)
        Else
            MsgBox("学年は1～6年の数値から選んでください。", MsgBoxStyle.Critical)
            ' The term was written to B1 before this check, so a failed grade still leaves the new
            ' term in the saved file.
            GoTo ExcelClose
        End If

        '組入力
        ProgBar1.Value = 50
        ProgBar1.Refresh()
        PB.Value = 50
        PB.Refresh()
        ' The class number has a lower bound of 1 but no upper bound.
        If Num_Kumi.Value >= 1 Then
            ' The class goes to E1. D1 is not touched by this method.
            xlCell = xlCells(1, 5)
            xlCell.Value = Num_Kumi.Value
            MRComObject(Of Excel.Range)(xlCell, False)
        Else
            MsgBox("組は1以上の数値から選んでください。", MsgBoxStyle.Critical)
            ' A failure here leaves A1, B1 and C1 already written when the file is saved.
            GoTo ExcelClose
        End If

        '2ページめのデータを書き込む
        '前準備
        ProgBar1.Value = 60
        ProgBar1.Refresh()
        PB.Value = 60
        PB.Refresh()
        ' Sheet 1 and its Cells go to MRComObject before Source_xlWorkSheet and xlCells are
        ' reassigned to sheet 2. After the reassignment the old references can no longer be
        ' reached.
        MRComObject(Of Excel.Worksheet)(Source_xlWorkSheet, False)
        MRComObject(Of Excel.Range)(xlCells, False)
        ' Sheet 2 is also taken by index, so the workbook's second sheet receives these header
        ' fields whatever its name.
        Source_xlWorkSheet = xlWorkBook.Worksheets(2)
        xlCells = Source_xlWorkSheet.Cells

        ' F1 gets the year between the fixed parts 平成 and 年度. The box text is placed between them
        ' unchanged, whether it holds digits or not.
        xlCell = xlCells(1, 6)
        ' There is no length check here, so an empty Txt_Heisei gives "平成年度".
        xlCell.Value = "平成" & Txt_Heisei.Text & "年度"
        MRComObject(Of Excel.Range)(xlCell, False)

        xlCell = xlCells(4, 6)
        ' Sheet 2 and all student sheets follow the ZenkiKouki field, not the radio buttons read
        ' for sheet 1, so ZenkiKouki must already match Rad_Zenki and Rad_Kouki when this runs.
        ' Past this check ZenkiKouki is always 1 or 2.
        If ZenkiKouki = 1 Then
            xlCell.Value = "前期"
        ElseIf ZenkiKouki = 2 Then
            xlCell.Value = "後期"
        Else
            MsgBox("前期か後期どちらかを選択してください。", MsgBoxStyle.Critical)
            Rad_Zenki.Checked = True
            ' ZenkiKouki is reset to 1 together with Rad_Zenki, so both point to the earlier term
            ' next time.
            ZenkiKouki = 1
            ' This jump saves a workbook whose sheet 1 is complete but whose sheet 2 has only F1
            ' filled. F4, grade, class, teacher and all student sheets are skipped.
            GoTo ExcelClose
        End If
        MRComObject(Of Excel.Range)(xlCell, False)

        ' On sheet 2, row 4 columns 33, 36 and 43 (AG, AJ and AQ) take the grade, class and
        ' teacher. F1 takes the year and F4 the term.
        xlCell = xlCells(4, 33)

        If Num_Gakunen.Value >= 1 And Num_Gakunen.Value <= 6 Then
            ' Unlike C1 on sheet 1, this cell takes a labelled string, so grade 3 becomes 第3学年.
            xlCell.Value = "第" & Num_Gakunen.Value & "学年"
        Else
            ' The same range was already checked for C1, and nothing between the two checks
            ' changes the control, so this branch is not reached once the sheet-1 check has
            ' passed.
            MsgBox("学年は1～6年の数値から選んでください。")
            GoTo ExcelClose
        End If
        MRComObject(Of Excel.Range)(xlCell, False)

        xlCell = xlCells(4, 36)

        If Num_Kumi.Value >= 1 Then
            ' Class 2 becomes the text 2組, with the number and the suffix joined without a space.
            xlCell.Value = Num_Kumi.Value & "組"
        Else
            MsgBox("組は1以上の数値から選んでください。")
            GoTo ExcelClose
        End If
        MRComObject(Of Excel.Range)(xlCell, False)

        xlCell = xlCells(4, 43)
        ' The teacher name is written as typed, including when it is empty.
        xlCell.Value = TxtTannin.Text
        MRComObject(Of Excel.Range)(xlCell, False)

        ' Progress drops back from 60 to 40 so that the 40 per-sheet steps below end at 80 before
        ' the bars are set to 95.
        ProgBar1.Value = 40
        ProgBar1.Refresh()
        PB.Value = 40
        PB.Refresh()

        ' Sheet 2 is handed off here. Each pass of the loop below takes a fresh sheet and hands it
        ' off at the end of that pass.
        MRComObject(Of Excel.Worksheet)(Source_xlWorkSheet, False)
        ' xlCells is passed here but keeps its reference to sheet 2's Cells, because no new Cells
        ' range is taken for the student sheets. The Finally block receives this same reference.
        MRComObject(Of Excel.Range)(xlCells, False)
        ' j1 is shared by the first two branches. The third branch declares its own j inside its
        ' loop to hold the same sheet number.
        Dim j1 As Integer
        ' TeiChuKouHantei picks the Teig_, Chug_ or Koug_ cell addresses from
        ' ExcelCellsPathModule. Any other value writes no student sheets, and the file is still
        ' saved.
        If TeiChuKouHantei = 1 Then
            ' Sheets 3 to 42 are the 40 student sheets, so the workbook needs at least 42 sheets.
            ' j1 = i - 2 numbers them from 1 to 40: sheet 3 gets 1 and sheet 42 gets 40.
            For i = 3 To 42
                ' j1 is written as the sheet's own number, so the numbering depends only on the
                ' sheet's position in the workbook, not on its content or name.
                j1 = i - 2
                ' A workbook with fewer than 42 sheets makes this lookup throw. The Catch rethrows
                ' the exception, and the Save below is skipped for the whole run.
                Source_xlWorkSheet = xlWorkBook.Worksheets(i)
                ' Margins are set on each sheet before any value is written to it. MarginSet
                ' receives the sheet index i.
                If ChBox_PageSet.Checked = True Then
                    Setting.MarginSet(i, xlApp, xlWorkBook, Source_xlWorkSheet)
                End If

                'Excelへの書き込み
                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_SyubanCell_Range)
                ' Each student sheet is written through named addresses from ExcelCellsPathModule
                ' rather than row and column numbers. Cell positions for all three branches are
                ' therefore fixed in that module, not here.
                xlCell.Value = j1
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NenCell_Range)
                ' The year text is repeated on every student sheet in the same 平成…年度 form as F1 on
                ' sheet 2, again with no length check.
                xlCell.Value = "平成" & Txt_Heisei.Text & "年度"
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_GaknenCell_Range)
                ' Grade and class go in as plain numbers, like C1 and E1 on sheet 1, not as the
                ' labelled strings written on sheet 2.
                xlCell.Value = Num_Gakunen.Value
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_KumiCell_Range)
                xlCell.Value = Num_Kumi.Value
                MRComObject(Of Excel.Range)(xlCell, False)

                ' On each sheet one of these two branches runs, because the sheet-2 check already
                ' sent any value of ZenkiKouki other than 1 or 2 to ExcelClose.
                If ZenkiKouki = 1 Then
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_GakkiCell_Range)
                    xlCell.Value = "前期"
                    MRComObject(Of Excel.Range)(xlCell, False)

                    ' In the earlier term the pairing follows the matching suffix: JYUGYOU4 goes
                    ' to the Jyugyo4 range, and so on up to JYUGYOU9 and the Jyugyo9 range.
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo4_Range)
                    xlCell.Value = Setting.JYUGYOU4
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo5_Range)
                    xlCell.Value = Setting.JYUGYOU5
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo6_Range)
                    xlCell.Value = Setting.JYUGYOU6
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo7_Range)
                    xlCell.Value = Setting.JYUGYOU7
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo8_Range)
                    xlCell.Value = Setting.JYUGYOU8
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo9_Range)
                    xlCell.Value = Setting.JYUGYOU9
                    MRComObject(Of Excel.Range)(xlCell, False)

                    ' The checkbox is read again on every sheet, but the UI thread is busy in this
                    ' method, so it keeps one state for the run. All 40 sheets get attendance
                    ' values, or none do. Those values are the same JYUGYOU values written to the
                    ' lesson ranges just above.
                    If ChBox_SyussekiMo.Checked = True Then
                        '出席数も書く
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki4_Range)
                        xlCell.Value = Setting.JYUGYOU4
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki5_Range)
                        xlCell.Value = Setting.JYUGYOU5
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki6_Range)
                        xlCell.Value = Setting.JYUGYOU6
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki7_Range)
                        xlCell.Value = Setting.JYUGYOU7
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki8_Range)
                        xlCell.Value = Setting.JYUGYOU8
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki9_Range)
                        xlCell.Value = Setting.JYUGYOU9
                        MRComObject(Of Excel.Range)(xlCell, False)

                    End If
                ElseIf ZenkiKouki = 2 Then
                    ' The later term writes 後期 to the same Gakki range that the earlier term uses,
                    ' so each sheet ends up with a single term label.
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_GakkiCell_Range)
                    xlCell.Value = "後期"
                    MRComObject(Of Excel.Range)(xlCell, False)

                    ' In the later term the same six values, JYUGYOU4 to JYUGYOU9, go in order to
                    ' the 10, 11, 12, 1, 2 and 3 ranges.
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo10_Range)
                    xlCell.Value = Setting.JYUGYOU4
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo11_Range)
                    xlCell.Value = Setting.JYUGYOU5
                    MRComObject(Of Excel.Range)(xlCell, False)

                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo12_Range)
                    xlCell.Value = Setting.JYUGYOU6
                    MRComObject(Of Excel.Range)(xlCell, False)

                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo1_Range)
                    xlCell.Value = Setting.JYUGYOU7
                    MRComObject(Of Excel.Range)(xlCell, False)

                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo2_Range)
                    xlCell.Value = Setting.JYUGYOU8
                    MRComObject(Of Excel.Range)(xlCell, False)

                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissJyugyo3_Range)
                    xlCell.Value = Setting.JYUGYOU9
                    MRComObject(Of Excel.Range)(xlCell, False)

                    If ChBox_SyussekiMo.Checked = True Then
                        '出席数も書く
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki10_Range)
                        ' The attendance ranges follow the same shifted pairing as the later-term
                        ' lesson ranges: the Syusseki10 range gets JYUGYOU4 and the Syusseki3
                        ' range gets JYUGYOU9.
                        xlCell.Value = Setting.JYUGYOU4
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki11_Range)
                        xlCell.Value = Setting.JYUGYOU5
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki12_Range)
                        xlCell.Value = Setting.JYUGYOU6
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki1_Range)
                        xlCell.Value = Setting.JYUGYOU7
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki2_Range)
                        xlCell.Value = Setting.JYUGYOU8
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Teig_NissSyusseki3_Range)
                        xlCell.Value = Setting.JYUGYOU9
                        MRComObject(Of Excel.Range)(xlCell, False)
                    End If
                End If
                ' Each student sheet adds 1, forty times in all, so the bars go from 40 to 80 in
                ' this loop.
                ProgBar1.Value += 1
                ProgBar1.Refresh()
                PB.Value += 1
                PB.Refresh()
                ' Because each sheet is passed at the end of its own pass, one student sheet is
                ' held at a time. After the last pass, Source_xlWorkSheet still refers to sheet
                ' 42.
                MRComObject(Of Excel.Worksheet)(Source_xlWorkSheet, False)
            Next
        ElseIf TeiChuKouHantei = 2 Then
            ' This branch repeats the first one step for step, with the Chug_ addresses in place
            ' of the Teig_ ones. A change to what a student sheet receives has to be made in all
            ' three branches.
            For i = 3 To 42
                j1 = i - 2
                Source_xlWorkSheet = xlWorkBook.Worksheets(i)
                If ChBox_PageSet.Checked = True Then
                    Setting.MarginSet(i, xlApp, xlWorkBook, Source_xlWorkSheet)
                End If

                'Excelへの書き込み
                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_SyubanCell_Range)
                xlCell.Value = j1
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NenCell_Range)
                xlCell.Value = "平成" & Txt_Heisei.Text & "年度"
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_GaknenCell_Range)
                xlCell.Value = Num_Gakunen.Value
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_KumiCell_Range)
                xlCell.Value = Num_Kumi.Value
                MRComObject(Of Excel.Range)(xlCell, False)

                If ZenkiKouki = 1 Then
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_GakkiCell_Range)
                    xlCell.Value = "前期"
                    MRComObject(Of Excel.Range)(xlCell, False)

                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo4_Range)
                    xlCell.Value = Setting.JYUGYOU4
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo5_Range)
                    xlCell.Value = Setting.JYUGYOU5
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo6_Range)
                    xlCell.Value = Setting.JYUGYOU6
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo7_Range)
                    xlCell.Value = Setting.JYUGYOU7
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo8_Range)
                    xlCell.Value = Setting.JYUGYOU8
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo9_Range)
                    xlCell.Value = Setting.JYUGYOU9
                    MRComObject(Of Excel.Range)(xlCell, False)

                    If ChBox_SyussekiMo.Checked = True Then
                        '出席数も書く
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki4_Range)
                        xlCell.Value = Setting.JYUGYOU4
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki5_Range)
                        xlCell.Value = Setting.JYUGYOU5
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki6_Range)
                        xlCell.Value = Setting.JYUGYOU6
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki7_Range)
                        xlCell.Value = Setting.JYUGYOU7
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki8_Range)
                        xlCell.Value = Setting.JYUGYOU8
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki9_Range)
                        xlCell.Value = Setting.JYUGYOU9
                        MRComObject(Of Excel.Range)(xlCell, False)
                    End If
                ElseIf ZenkiKouki = 2 Then
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_GakkiCell_Range)
                    xlCell.Value = "後期"
                    MRComObject(Of Excel.Range)(xlCell, False)

                    ' As in the Teig_ branch, the later term shifts the pairing, so the Chug_
                    ' Jyugyo10 range gets JYUGYOU4.
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo10_Range)
                    xlCell.Value = Setting.JYUGYOU4
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo11_Range)
                    xlCell.Value = Setting.JYUGYOU5
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo12_Range)
                    xlCell.Value = Setting.JYUGYOU6
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo1_Range)
                    xlCell.Value = Setting.JYUGYOU7
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo2_Range)
                    xlCell.Value = Setting.JYUGYOU8
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissJyugyo3_Range)
                    xlCell.Value = Setting.JYUGYOU9
                    MRComObject(Of Excel.Range)(xlCell, False)

                    If ChBox_SyussekiMo.Checked = True Then
                        '出席数も書く
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki10_Range)
                        xlCell.Value = Setting.JYUGYOU4
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki11_Range)
                        xlCell.Value = Setting.JYUGYOU5
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki12_Range)
                        xlCell.Value = Setting.JYUGYOU6
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki1_Range)
                        xlCell.Value = Setting.JYUGYOU7
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki2_Range)
                        xlCell.Value = Setting.JYUGYOU8
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Chug_NissSyusseki3_Range)
                        xlCell.Value = Setting.JYUGYOU9
                        MRComObject(Of Excel.Range)(xlCell, False)
                    End If
                End If
                ProgBar1.Value += 1
                ProgBar1.Refresh()
                PB.Value += 1
                PB.Refresh()
                MRComObject(Of Excel.Worksheet)(Source_xlWorkSheet, False)
            Next
        ElseIf TeiChuKouHantei = 3 Then
            ' The third branch writes the same values as the other two through the Koug_
            ' addresses. It fetches the sheet before computing the number, which changes nothing,
            ' because the number depends only on i.
            For i = 3 To 42
                Source_xlWorkSheet = xlWorkBook.Worksheets(i)
                ' j is declared inside the loop body and set to i - 2 on each pass, so sheet 3
                ' gives 1 and sheet 42 gives 40, as with j1.
                Dim j As Integer = i - 2
                If ChBox_PageSet.Checked = True Then
                    Setting.MarginSet(i, xlApp, xlWorkBook, Source_xlWorkSheet)
                End If

                'Excelへの書き込み
                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_SyubanCell_Range)
                xlCell.Value = j
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NenCell_Range)
                xlCell.Value = "平成" & Txt_Heisei.Text & "年度"
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_GaknenCell_Range)
                xlCell.Value = Num_Gakunen.Value
                MRComObject(Of Excel.Range)(xlCell, False)

                xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_KumiCell_Range)
                xlCell.Value = Num_Kumi.Value
                MRComObject(Of Excel.Range)(xlCell, False)

                If ZenkiKouki = 1 Then
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_GakkiCell_Range)
                    xlCell.Value = "前期"
                    MRComObject(Of Excel.Range)(xlCell, False)

                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo4_Range)
                    xlCell.Value = Setting.JYUGYOU4
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo5_Range)
                    xlCell.Value = Setting.JYUGYOU5
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo6_Range)
                    xlCell.Value = Setting.JYUGYOU6
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo7_Range)
                    xlCell.Value = Setting.JYUGYOU7
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo8_Range)
                    xlCell.Value = Setting.JYUGYOU8
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo9_Range)
                    xlCell.Value = Setting.JYUGYOU9
                    MRComObject(Of Excel.Range)(xlCell, False)

                    If ChBox_SyussekiMo.Checked = True Then
                        '出席数も書く
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki4_Range)
                        xlCell.Value = Setting.JYUGYOU4
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki5_Range)
                        xlCell.Value = Setting.JYUGYOU5
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki6_Range)
                        xlCell.Value = Setting.JYUGYOU6
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki7_Range)
                        xlCell.Value = Setting.JYUGYOU7
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki8_Range)
                        xlCell.Value = Setting.JYUGYOU8
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki9_Range)
                        xlCell.Value = Setting.JYUGYOU9
                        MRComObject(Of Excel.Range)(xlCell, False)
                    End If
                ElseIf Rad_Kouki.Checked = True Then
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_GakkiCell_Range)
                    xlCell.Value = "後期"
                    MRComObject(Of Excel.Range)(xlCell, False)

                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo10_Range)
                    xlCell.Value = Setting.JYUGYOU4
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo11_Range)
                    xlCell.Value = Setting.JYUGYOU5
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo12_Range)
                    xlCell.Value = Setting.JYUGYOU6
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo1_Range)
                    xlCell.Value = Setting.JYUGYOU7
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo2_Range)
                    xlCell.Value = Setting.JYUGYOU8
                    MRComObject(Of Excel.Range)(xlCell, False)
                    xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissJyugyo3_Range)
                    xlCell.Value = Setting.JYUGYOU9
                    MRComObject(Of Excel.Range)(xlCell, False)

                    If ChBox_SyussekiMo.Checked = True Then
                        '出席数も書く
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki10_Range)
                        xlCell.Value = Setting.JYUGYOU4
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki11_Range)
                        xlCell.Value = Setting.JYUGYOU5
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki12_Range)
                        xlCell.Value = Setting.JYUGYOU6
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki1_Range)
                        xlCell.Value = Setting.JYUGYOU7
                        MRComObject(Of Excel.Range)(xlCell, False)

                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki2_Range)
                        xlCell.Value = Setting.JYUGYOU8
                        MRComObject(Of Excel.Range)(xlCell, False)
                        xlCell = Source_xlWorkSheet.Range(ExcelCellsPathModule.Koug_NissSyusseki3_Range)
                        xlCell.Value = Setting.JYUGYOU9
                        MRComObject(Of Excel.Range)(xlCell, False)
                    End If
                End If

                ProgBar1.Value += 1
                ProgBar1.Refresh()
                PB.Value += 1
                PB.Refresh()
                MRComObject(Of Excel.Worksheet)(Source_xlWorkSheet, False)
            Next
        End If

        ' Each of the three branches adds exactly 40 to the bars. When TeiChuKouHantei is outside
        ' 1 to 3, the bars jump straight from 40 to 95.
        ProgBar1.Value = 95
        ProgBar1.Refresh()
        PB.Value = 95
        PB.Refresh()

        ' Alerts are turned off so that Save and Close cannot leave a prompt waiting on the hidden
        ' instance.
        xlApp.DisplayAlerts = False
' Every failed check jumps here, so the workbook is still saved with whatever cells were written
' before that check. A jump here skips the DisplayAlerts = False line above.
ExcelClose:
        ' Save writes back to FilePath itself; no separate output file is made.
        xlWorkBook.Save()
        ' Close comes straight after Save, so the workbook is already written to FilePath when it
        ' is closed. On the normal path, alerts are off for both calls.
        xlWorkBook.Close()

        ' Alerts are restored before Quit, unless an error occurred; then they stay off so that
        ' Quit closes the workbook without a prompt.
        xlApp.DisplayAlerts = True
        Catch
            ' Any exception raised in the Try lands here, for example from Open, a missing sheet
            ' or Save. Alerts are switched off, the same exception is rethrown to the caller, and
            ' the Finally block still runs after that.
            xlApp.DisplayAlerts = False
            Throw
        Finally

        ' The references go to MRComObject only after Quit, in order: cell, cells, sheet (still
        ' held when a check jumped to ExcelClose or an error occurred), workbook, workbooks
        ' collection, then application.
        xlApp.Quit()

        'COM後始末
        MRComObject(Of Excel.Range)(xlCell, False)
        ' xlCells here refers to the Cells range last assigned: sheet 1's if a sheet-1 check
        ' failed, otherwise sheet 2's.
        MRComObject(Of Excel.Range)(xlCells, False)
        MRComObject(Of Excel.Worksheet)(Source_xlWorkSheet, False)
        MRComObject(Of Excel.Workbook)(xlWorkBook, False)
        MRComObject(Of Excel.Workbooks)(xlWorkBooks, False)
        ' The application reference is passed last, after every object obtained through it.
        MRComObject(Of Excel.Application)(xlApp, False)
        End Try

    End Sub

#End Region
End Class
