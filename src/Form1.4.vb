' Writes one pupil's form data into the term's Excel workbook through Office interop.
' Btn_Save_Click works out the term folder, the workbook name and the target sheet from the
' attendance number, and backs the file up. In the second term it also reads the first-term
' workbook. It then starts a new Excel instance, opens the book, and passes the application, book,
' current sheet and progress bar to the sheet writers in turn: sheet 1, sheet 2, then the sheet
' whose index is the attendance number plus 2. Btn_Save_Sheet1 fills that pupil's row on sheet 1
' from labels, check boxes and text boxes found by name, and rewrites the month headings in row 3.
' The caller and the writers share the Excel objects, but only the caller closes the book and
' quits Excel, while each writer moves the shared progress bar forward.
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save under one Try. Any exception from the helpers, including the
    ''' ApplicationException thrown for a bad attendance number or an unknown Gak_nin text, lands in
    ''' the Catch, which shuts Excel down and shows the message. Finally always closes the progress
    ''' window and resets the cursor and ProgBar1.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Save.Click
        'プログレスバー関連
        Dim Pform As New ProgressWindow  'インスタンスの作成
        Pform.Owner = Me
        Pform.Show()  '別フォームを表示
        ' PB is the bar on the separate progress window, and every writer advances it. ProgBar1 on
        ' this form is set separately to 100 on success and back to 0 in Finally.
        Dim PB As ProgressBar = Pform.ProgressBar1
        ' These are declared outside the Try as Nothing so the Catch can tell how far Excel setup
        ' got before a failure.
        Dim App As Excel.Application = Nothing
        Dim Book As Excel.Workbook = Nothing
        Dim Sheet As Excel.Worksheet = Nothing
        Dim Books As Excel.Workbooks = Nothing

        Try

            Me.Cursor = Cursors.WaitCursor
            Sagyou.Visible = True

            Dim Controls As Hashtable = Me.CreateControlCollection(Me)

            '保存先の学期フォルダー名
            Dim GakkiFolderName As String = GakkiFolderHantei()

            'プログレスバー
            Dim ExcelFileName As String
            Dim SaveFolderName As String
            ExcelFileName = Exl_FileNameHantei()
            SaveFolderName = Exl_FolderNameHantei()
            ' Progress is set only after both names are known. The backup call below runs before
            ' Excel is started and before the book is opened.
            PB.Value = 5
            PB.Refresh()

            'Excelシート書き込み前に、バックアップを取る。
            成績評価アプリケーション.Setting.Save_Backup(GakkiFolderName, SaveFolderName, ExcelFileName)

            Dim Inpt_RowNum As Integer
            ' Only attendance numbers 1 to 40 are accepted. A value of 41 or more throws the
            ' over-limit message, and 0 or below throws the generic attendance-number error; both
            ' reach the Catch before Excel is started.
            If 0 < Convert.ToInt32(NumericUpDown1.Value) And Convert.ToInt32(NumericUpDown1.Value) < 41 Then
                Inpt_RowNum = Convert.ToInt32(NumericUpDown1.Value)
            Else
                If Convert.ToInt32(NumericUpDown1.Value) >= 41 Then
                    Throw New ApplicationException("41以上の出席番号は設定できません。")
                Else : Throw New ApplicationException("出席番号エラー[出席番号:0011]")
                End If
            End If
            Dim WriteRow As Integer
            ' This is the worksheet index of the pupil's own sheet, placed after the two leading
            ' sheets. Attendance number 1 maps to sheet 3 and number 40 to sheet 42.
            WriteRow = Inpt_RowNum + 2

            'プログレスバー
            PB.Value = 7
            PB.Refresh()

            '後期の場合のみ、前期データ読み込み実行
            If ZenkiKouki = 2 Then
                ' Only when ZenkiKouki = 2 are the same folder and file name under the 前期 folder
                ' passed, with WriteRow, to Excel_Yomikomi. This happens before this save's own
                ' Excel instance is created.
                Excel_Yomikomi(Application.StartupPath & "\前期\" & SaveFolderName & "\" & ExcelFileName, WriteRow)
            End If
            '-----------------------------------------------------
            'Excel操作開始　ファイル指定
            '-----------------------------------------------------
            ' A new Excel instance is started for each save. The success path, the grade-error
            ' branch and the Catch below close the book and call Quit.
            App = CreateObject("Excel.Application")
            ' Exl_Visible decides whether the new Excel window is shown while the writers run.
            App.Visible = Exl_Visible   'Excel表示の有無
            Books = App.Workbooks
            With Books
                'ブックを開く
                Book = .Open(Application.StartupPath & "\" & GakkiFolderName & "\" & SaveFolderName & "\" & ExcelFileName)
                'ブック内の1つ目のシートを使用
                Sheet = Book.Worksheets(1)
                'プログレスバー
                PB.Value = 10
                PB.Refresh()
                ' Sheets are written in the order 1, 2, then WriteRow. Each sheet reference goes
                ' to MRComObject before Sheet is reassigned, so the variable holds one worksheet
                ' at a time.
                Btn_Save_Sheet1(App, Book, Sheet, PB)
                MRComObject(Sheet, False)
                Sheet = Book.Worksheets(2)
                Btn_Save_Sheet2(App, Book, Sheet, PB)
                MRComObject(Sheet, False)
                Sheet = Book.Worksheets(WriteRow)
                'ページセットをチェック対象としていた場合にページレイアウトを書き込み
                If ChBox_PageSet.Checked = True Then
                    成績評価アプリケーション.Setting.MarginSet(WriteRow, App, Book, Sheet)
                End If
                ' The page-layout step above runs only when ChBox_PageSet is checked. Either way
                ' the bar gains 2 before the grade-specific writer runs.
                PB.Value += 2
                PB.Refresh()
                ' Gak_nin.Text picks the writer for the pupil sheet, with one writer each for
                ' 低学年用, for 3年生用 or 4年生用, and for 高学年用. Any other text closes the book without
                ' saving, quits Excel and throws the settings error.
                If Gak_nin.Text = "低学年用" Then
                    Btn_Save_Sheet3_Teig(App, Book, Sheet, PB)
                ElseIf Gak_nin.Text = "3年生用" Or Gak_nin.Text = "4年生用" Then
                    Btn_Save_Sheet3_Chug(App, Book, Sheet, PB)
                ElseIf Gak_nin.Text = "高学年用" Then
                    Btn_Save_Sheet3_Koug(App, Book, Sheet, PB)
                Else
                    MRComObject(Sheet, False)
                    ' DisplayAlerts is turned off around Close so Excel raises no dialog during
                    ' the close, and it is turned back on before Quit.
                    App.DisplayAlerts = False
                    Call Book.Close()
                    MRComObject(Book, False)
                    MRComObject(Books, False)
                    App.DisplayAlerts = True
                    App.Quit()
                    MRComObject(App, False)
                    Throw New ApplicationException("[個人シート学年設定エラー:0006]")
                End If
                MRComObject(Sheet, False)
                App.DisplayAlerts = False
                ' The book is saved only here, after all three sheets are written. An exception in
                ' any writer skips this line, and the Catch then closes the book without saving.
                Book.Save()
                Call Book.Close()
                MRComObject(Book, False)
                MRComObject(Books, False)
                App.DisplayAlerts = True
                ProgBar1.Value = 100
                ProgBar1.Refresh()
                App.Quit()
                MRComObject(App, False)
                NotifyIcon1.BalloonTipText = "書き出し完了！"
                ' 50 is the timeout argument of ShowBalloonTip, given in milliseconds.
                NotifyIcon1.ShowBalloonTip(50)
            End With
        Catch ex As Exception
            ' App is Nothing when the failure came before Excel was created, as with an
            ' attendance-number error, so only the message is shown. Otherwise Close(False)
            ' discards the partly written changes before Quit.
            If App IsNot Nothing Then
                App.DisplayAlerts = False
                MRComObject(Sheet, False)
                If Book IsNot Nothing Then Book.Close(False)
                MRComObject(Book, False)
                MRComObject(Books, False)
                App.Quit()
                MRComObject(App, False)
            End If
            MsgBox("Error!" & vbCrLf & "書込エラー[Z:0010]" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Error!")
        Finally
            ' This runs on both the success and error paths, so the progress window never outlives
            ' the click.
            Pform.Close()
            Sagyou.Visible = False
            ProgBar1.Value = 0
            ProgBar1.Refresh()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills one row of the first worksheet for the pupil and rewrites the row-3 month headings.
    ''' The caller owns App, Book and Sheet; this method hands to MRComObject only the Range objects
    ''' it fetches itself.
    ''' </summary>
    Private Sub Btn_Save_Sheet1(ByVal App As Excel.Application, ByVal Book As Excel.Workbook, ByVal Sheet As Excel.Worksheet, ByVal PB As ProgressBar)
        '-----------------------------------------------------
        'Excel操作開始　Sheet1
        '-----------------------------------------------------
        Dim Controls As Collections.Hashtable = Me.CreateControlCollection(Me)
        Dim Inpt_RowNum As Integer
        Dim SheetCells As Excel.Range = Sheet.Cells

        With SheetCells
            '出席番号書込み開始セル行
            Dim StartRow As Integer
            Inpt_RowNum = Convert.ToInt32(NumericUpDown1.Value)
            ' Pupil rows start at row 4, below the headings in row 3. For example, attendance
            ' number 5 writes to row 8.
            StartRow = Inpt_RowNum + 3
            Dim CName As Excel.Range

            '書込-----------------------------------
            CName = .Item(StartRow, 1)
            CName.Value = Inpt_RowNum
            MRComObject(CName, False)

            CName = .Item(StartRow, 2)
            CName.Value = TextBox1.Text
            MRComObject(CName, False)

            CName = .Item(StartRow, 81)
            CName.Value = ComDanJyo.SelectedItem
            MRComObject(CName, False)

            'プログレスバー進捗中
            PB.Value = 12
            PB.Refresh()
            Dim ControlName As String

            '書込1----------------------------------
            For j As Integer = 1 To 5
                Dim StartCol As Integer = j + 2

                ControlName = "LblSei_Koku" & j
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                ' Each cell Range is passed to MRComObject as soon as its value is set, so no cell
                ' reference is carried into the next iteration.
                MRComObject(CName, False)
            Next

            For k As Integer = 1 To 4
                Dim StartCol As Integer = k + 7
                ControlName = "LblSei_Sya" & k
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            PB.Value = 13
            PB.Refresh()

            '書込2------------------------------------
            For j As Integer = 1 To 4
                Dim StartCol As Integer = j + 11
                ControlName = "LblSei_San" & j
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            For j As Integer = 1 To 4
                Dim StartCol As Integer = j + 15
                ControlName = "LblSei_Rika" & j
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            'プログレスバー進捗中
            PB.Value = 14
            PB.Refresh()


            '書込3-------------------------------------
            For j As Integer = 1 To 3
                Dim StartCol As Integer = j + 19
                ControlName = "LblSei_Sei" & j
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next

            For j As Integer = 1 To 4
                Dim StartCol As Integer = j + 22
                ControlName = "LblSei_On" & j
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            'プログレスバー進捗中
            PB.Value = 16
            PB.Refresh()

            '書込4------------------------------------
            For j As Integer = 1 To 4
                Dim StartCol As Integer = j + 26
                ControlName = "LblSei_Zuga" & j
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            For j As Integer = 1 To 4
                Dim StartCol As Integer = j + 30
                ControlName = "LblSei_Kate" & j
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            For j As Integer = 1 To 4
                Dim StartCol As Integer = j + 34
                ControlName = "LblSei_Tai" & j
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            'プログレスバー進捗中
            PB.Value = 18
            PB.Refresh()

            'チェック欄-----------------------------------
            Dim ControlName_Ch As String
            Dim StartCol_Ch As Integer
            ' ChBox_Kou1-10 go to columns 39-48 and ChBox_Toku1-4 go to columns 49-52. An
            ' unchecked box writes an empty string, so a mark saved earlier is cleared.
            For j As Integer = 1 To 10
                StartCol_Ch = j + 38
                ControlName_Ch = "ChBox_Kou" & j
                CName = .Item(StartRow, StartCol_Ch)
                If CType(Controls.Item(ControlName_Ch), CheckBox).Checked = True Then
                    CName.Value = "○"
                Else
                    CName.Value = ""
                End If
                MRComObject(CName, False)
                'プログレスバー進捗中
                If PB.Value <= 28 Then
                    PB.Value += 1
                End If
            Next

            For j As Integer = 1 To 4
                StartCol_Ch = j + 48
                ControlName_Ch = "ChBox_Toku" & j
                CName = .Item(StartRow, StartCol_Ch)
                If CType(Controls.Item(ControlName_Ch), CheckBox).Checked = True Then
                    CName.Value = "○"
                Else
                    CName.Value = ""
                End If
                MRComObject(CName, False)
                'プログレスバー進捗中
                If PB.Value <= 32 Then
                    PB.Value += 1
                End If
            Next

            ' Columns 53-56 take the four free-text boxes, directly after the check-box columns.
            CName = .Item(StartRow, 53)
            CName.Value = TxtBox_KouSyo.Text
            MRComObject(CName, False)

            CName = .Item(StartRow, 54)
            CName.Value = TxtBox_TokuSyo.Text
            MRComObject(CName, False)

            CName = .Item(StartRow, 55)
            CName.Value = TxtBox_Sougou.Text
            MRComObject(CName, False)

            CName = .Item(StartRow, 56)
            CName.Value = TxtBox_KakuKyoSyo.Text
            MRComObject(CName, False)

            'プログレスバー進捗中
            PB.Value += 2
            PB.Refresh()

            '書込5-授業日数----------------------------------
            For j As Integer = 1 To 6
                Dim StartCol As Integer = j + 56
                Dim TukiNum As Integer = j + 3
                ControlName = "Lb_JyuMan" & TukiNum
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            'プログレスバー進捗中
            PB.Value += 2
            PB.Refresh()

            '書込6-出停忌引---------------------------------
            For j As Integer = 1 To 6
                Dim StartCol As Integer = j + 62
                Dim TukiNum As Integer = j + 3
                ControlName = "Lb_SyuteiMan" & TukiNum
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next
            'プログレスバー進捗中
            PB.Value += 2
            PB.Refresh()

            '書込7-欠席---------------------------------
            For j As Integer = 1 To 6
                Dim StartCol As Integer = j + 68
                Dim TukiNum As Integer = j + 3
                ControlName = "Lb_KesMan" & TukiNum
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next

            '書込8-出席---------------------------------
            For j As Integer = 1 To 6
                Dim StartCol As Integer = j + 74
                Dim TukiNum As Integer = j + 3
                ControlName = "Lb_SyuMan" & TukiNum
                CName = .Item(StartRow, StartCol)
                CName.Value = CType(Controls.Item(ControlName), Label).Text
                MRComObject(CName, False)
            Next

            '3シートタイトル　月部分は前期のみ書き込む。
            If ZenkiKouki = 1 Then
                For j As Integer = 1 To 24
                    Dim StartCol As Integer = j + 56
                    Dim GetuNum As Integer = 0
                    CName = .Item(3, StartCol)
                    If 0 < j And j <= 6 Then
                        'この時、Jは1-6　　Jは4-9
                        GetuNum = j + 3
                        CName.Value = GetuNum & "月　授業日数"
                    ElseIf 7 <= j And j <= 12 Then
                        'この時、Jは7-12 Jは10-15
                        GetuNum = j - 3
                        CName.Value = GetuNum & "月　出停・忌引"
                    ElseIf 13 <= j And j <= 18 Then
                        'この時、Jは13-18 Jは16-21
                        GetuNum = j - 9
                        CName.Value = GetuNum & "月　欠席日数"
                    ElseIf 19 <= j And j <= 24 Then
                        'この時、Jは19-24 Jは22-27
                        GetuNum = j - 15
                        CName.Value = GetuNum & "月　出席日数"
                    End If
                    MRComObject(CName, False)
                Next
            Else  '後期の場合　後期は月が逆順
                ' Any other ZenkiKouki value labels each group 10, 11, 12, 1, 2, 3. In the first
                ' group, j = 3 gives 3 + 9 = 12 and j = 4 gives 4 - 3 = 1, so column 60 is headed
                ' 1月 授業日数. The label values above keep the same column positions.
                For j As Integer = 1 To 24
                    Dim StartCol As Integer = j + 56
                    Dim GetuNum As Integer = 0
                    CName = .Item(3, StartCol)
                    If 0 < j And j <= 6 Then
                        If j < 4 Then
                            GetuNum = j + 9
                        Else
                            GetuNum = j - 3
                        End If
                        CName.Value = GetuNum & "月　授業日数"
                    ElseIf 7 <= j And j <= 12 Then
                        If j < 10 Then
                            GetuNum = j + 3
                        Else
                            GetuNum = j - 9
                        End If
                        CName.Value = GetuNum & "月　出停・忌引"
                    ElseIf 13 <= j And j <= 18 Then
                        If j < 16 Then
                            GetuNum = j - 3
                        Else
                            GetuNum = j - 15
                        End If
                        CName.Value = GetuNum & "月　欠席日数"
                    ElseIf 19 <= j And j <= 24 Then
                        If j < 22 Then
                            GetuNum = j - 9
                        Else
                            GetuNum = j - 21
                        End If
                        CName.Value = GetuNum & "月　出席日数"
                    End If
                    MRComObject(CName, False)
                Next
            End If
        End With
        ' The bar is set to 40 regardless of the increments above, so it stands at 40 when control
        ' returns to the caller. SheetCells is handed to MRComObject last because every .Item call
        ' above went through it.
        PB.Value = 40
        PB.Refresh()
        MRComObject(SheetCells, False)
    End Sub

End Class
