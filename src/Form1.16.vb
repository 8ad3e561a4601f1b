' Reads a class's year, grade, class, term, teacher name and six monthly lesson-day counts from a
' pupil workbook through Excel automation, shows them in the settings controls, and saves them to
' a file beside the executable with one value per line. Setting_LoadBtn_Click runs the load: it
' sets the shared ZenkiKouki field from a dialog, builds the workbook path, calls
' Setting_LoadBtn_ExcelRead, then SettingFile_Write. Gak_nin.Text holds the current grade form.
' GAKUNENSET sets it, and ValidatingSyoken and the Form4 opener read it. Other handlers relabel
' the month slots, cycle grade forms and open dialogs.
Imports System.Runtime.InteropServices.Marshal
Imports System
Imports System.IO
Imports System.Security

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "  設定の読み込みと書き込み"

#Region "設定書き込み"
    ''' <summary>
    ''' Saves the class settings as one value per line, in this order: year, teacher, grade, class,
    ''' term (前期 or 後期), then the six monthly lesson counts. Any other order breaks the file layout.
    ''' The writer overwrites the file instead of appending, and it is opened inside the Try.
    ''' </summary>
    Private Sub SettingFile_Write()
        'ファイル書込場所
        Dim SettingWrite As StreamWriter = Nothing
        '通常処理 / エラー処理
        Try
            ' False means overwrite. If the constructor throws, SettingWrite stays Nothing and the
            ' Catch returns without touching any file.
            SettingWrite = New StreamWriter(Application.StartupPath & "\個人設定.seia", False)
            'ファイル書込変数データ作成

            Dim ZenkiKoukiStr As String
            ' ZenkiKouki is set by the load handler's term dialog (1 = 前期, 2 = 後期). Any other
            ' value is written as 前期, so the file always gets a term line.
            If ZenkiKouki = 1 Then
                ZenkiKoukiStr = "前期"
            ElseIf ZenkiKouki = 2 Then
                ZenkiKoukiStr = "後期"
            Else
                'エラー時は前期
                ZenkiKoukiStr = "前期"
            End If
            '書込実行
            SettingWrite.WriteLine(Txt_Heisei.Text)
            SettingWrite.WriteLine(TxtTannin.Text)
            ' A grade or class of zero or less throws here. The Catch below then closes the writer
            ' and deletes the file. For example, a grade of 0 leaves no settings file at all,
            ' rather than one that holds only the year and teacher lines.
            If Num_Gakunen.Value > 0 Then


                SettingWrite.WriteLine(Num_Gakunen.Value)
            Else
                '  エラー発生
                Throw New ApplicationException("設定エラー。学年書き出し異常。")

            End If
            If Num_Kumi.Value > 0 Then

                SettingWrite.WriteLine(Num_Kumi.Value)
            Else
                ' エラー発生
                Throw New ApplicationException("設定エラー。組書き出し異常。")
            End If
            If Len(ZenkiKoukiStr) > 0 Then

                SettingWrite.WriteLine(ZenkiKoukiStr)
            Else
                Throw New ApplicationException("設定エラー。学期書き出し異常。")
            End If

            ' The six counts are written by slot, not by calendar month. Under 後期 the Txt_SetMan4
            ' slot is labelled October, so the term line decides what each slot means.
            SettingWrite.WriteLine(Txt_SetMan4.Value)
            SettingWrite.WriteLine(Txt_SetMan5.Value)
            SettingWrite.WriteLine(Txt_SetMan6.Value)
            SettingWrite.WriteLine(Txt_SetMan7.Value)
            SettingWrite.WriteLine(Txt_SetMan8.Value)
            SettingWrite.WriteLine(Txt_SetMan9.Value)
            SettingWrite.Close()

        Catch exp As Exception
            ' Every failure ends here, including the deliberate throws above, and none is passed
            ' on. Callers such as Setting_LoadBtn_Click never see a write error; the file is
            ' removed instead of being left half-written.
            If SettingWrite Is Nothing Then Return
            SettingWrite.Close()
            If System.IO.File.Exists(Application.StartupPath & "\個人設定.seia") Then
                System.IO.File.Delete(Application.StartupPath & "\個人設定.seia")
            End If
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Relabels the six slots for the first term, April to September. The leading space pads
    ''' one-digit months to the width of 10月 to 12月. Setting Rad_Zenki.Checked in code, as the load
    ''' and reset do, also runs this.
    ''' </summary>
    Private Sub Rad_Zenki_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rad_Zenki.CheckedChanged
        If Rad_Zenki.Checked = True Then
            Lb_SettingM4.Text = " 4月"
            Lb_SettingM5.Text = " 5月"
            Lb_SettingM6.Text = " 6月"
            Lb_SettingM7.Text = " 7月"
            Lb_SettingM8.Text = " 8月"
            Lb_SettingM9.Text = " 9月"
        End If
    End Sub

    ''' <summary>
    ''' Relabels the same six slots for the second term, October to March, so slot 4 becomes October
    ''' and slot 7 becomes January. The count controls keep their values.
    ''' </summary>
    Private Sub Rad_Kouki_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rad_Kouki.CheckedChanged
        If Rad_Kouki.Checked = True Then
            Lb_SettingM4.Text = "10月"
            Lb_SettingM5.Text = "11月"
            Lb_SettingM6.Text = "12月"
            Lb_SettingM7.Text = " 1月"
            Lb_SettingM8.Text = " 2月"
            Lb_SettingM9.Text = " 3月"
        End If
    End Sub

    Private Sub Setting_LoadBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadBtn.Click


        ' The progress window is owned by this form and is closed in Finally. PB is its bar,
        ' passed to the Excel reader so the whole load reports on one scale up to 100.
        Dim Pform As New ProgressWindow
        Dim PB As ProgressBar
        ' マウスカーソルをビジー状態のカーソルに変更
        Me.Cursor = Cursors.WaitCursor
        Pform.Owner = Me
        Pform.Show()

        PB = Pform.ProgressBar1

        Try
            Sagyou.Visible = True
            Dim str As String
            ' Cancelling skips the workbook read, but ResetNissuuLbl and SettingFile_Write below
            ' still run, saving whatever the controls hold now.
            If MsgBox(Gak_nin.Text & "のデータを読み込みますか？", vbOKCancel, "ファイル読み込み") <> MsgBoxResult.Cancel Then
                Dim KoukiMs As String
                ' The answer fixes ZenkiKouki, which SettingFile_Write later writes as the term.
                ' It also fixes KoukiMs, the first folder under the startup path.
                If MsgBox("前期のファイルを読み込みます。" & vbCrLf & "「いいえ」を選んだ場合、後期ファイルを読み込みます。", MsgBoxStyle.YesNo, Setting.App_Ver) = MsgBoxResult.Yes Then
                    'Zenki
                    ZenkiKouki = 1
                    KoukiMs = "前期"

                Else
                    'Kouki
                    ZenkiKouki = 2
                    KoukiMs = "後期"
                End If
                PB.Value = 5
                PB.Refresh()
                ' The path is StartupPath, then the term, then the Exl_FolderNameHantei result,
                ' then the Exl_FileNameHantei result. For example, 後期 with results a and b.xls
                ' gives StartupPath\後期\a\b.xls.
                Dim FolderNameStr As String = Exl_FileNameHantei()
                Dim SougouFolderStr As String = Exl_FolderNameHantei()
                PB.Value = 7
                PB.Refresh()
                'FolderのアドレスEx C:\hoge\aio\gakunen\filename
                str = Application.StartupPath & "\" & KoukiMs & "\" & SougouFolderStr & "\" & FolderNameStr

                ' Fills the settings controls from the workbook and moves PB from 10 to 60. Any
                ' Excel error propagates to the Catch below.
                Setting_LoadBtn_ExcelRead(str, PB)

                'テキストと学年を指定する。
                SeisekiYomikomi(NumericUpDown1.Value)

            End If
            '件数表示
            ResetNissuuLbl()
            'ファイル書出
            PB.Value = 70
            PB.Refresh()

            ' Runs after the controls are filled, so the file matches what was just read. It
            ' reports nothing if the write fails.
            SettingFile_Write()
            PB.Value = 100
        Catch ex As Exception
            'エラー発生するとこの処理を行う。
            MsgBox("Excelエラー!" & vbCrLf & "[原因不明:0016]" & vbCrLf & "詳細：" & ex.Message, MsgBoxStyle.Critical)
            ' A failed read can leave the controls half-filled, so they are reset to defaults.
            ' When the failure comes before SettingFile_Write, the settings file is left as it
            ' was.
            SettingSyokika()
        Finally
            ' Runs on success, cancel and error alike, so the progress window, wait cursor and
            ' Sagyou indicator do not stay up.
            Pform.Close()
            Me.Cursor = Cursors.Default
            Sagyou.Visible = False
        End Try

    End Sub
    ''' <summary>
    ''' Shadows Marshal.ReleaseComObject here: like MRComObject, it releases only a real COM object.
    ''' </summary>
    Private Shared Sub ReleaseComObject(ByVal objCom As Object)
        MRComObject(objCom)
    End Sub
    ''' <summary>
    ''' Expects a fixed layout. The first worksheet holds the monthly counts in row 44, columns 57
    ''' to 62, the year text in A1, the term in B1, the grade in C1 and the class in E1. The second
    ''' worksheet holds the teacher name at row 4, column 43.
    ''' </summary>
    Private Sub Setting_LoadBtn_ExcelRead(ByVal FilePath As String, ByVal PB As ProgressBar)


        '処理中プログレスバー値を設定

        PB.Value = 10
        PB.Refresh()


        'Excelオブジェクト作成
        Dim EX As Microsoft.Office.Interop.Excel.Application
        ' Excel is started by ProgID as a separate process. The Try/Finally that follows quits and
        ' releases it even if opening or reading throws, and the exception still reaches the
        ' caller.
        EX = CreateObject("Excel.Application")
        Try
        'Excel可視設定
        EX.Visible = Exl_Visible
        'ブックを開く
        Dim Books As Microsoft.Office.Interop.Excel.Workbooks = EX.Workbooks
        ' Books and Book are kept in their own variables rather than chained, so each COM
        ' reference can be released after the workbook is closed.
        Dim Book As Microsoft.Office.Interop.Excel.Workbook = _
            Books.Open(FilePath)
        ' シートを取得
        Dim Sheet As Microsoft.Office.Interop.Excel.Worksheet = _
            CType(Book.Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet)
        'セルを取得
        Dim RngCell As Microsoft.Office.Interop.Excel.Range = Sheet.Cells

        PB.Value = 28
        PB.Refresh()

        ' 各月の授業日数を読み込む
        Dim Rng As Microsoft.Office.Interop.Excel.Range

        ' Each cell is read through a fresh Range that is released at once. A value that cannot be
        ' converted for the control makes the assignment throw, which aborts the whole load.
        Rng = CType(RngCell(44, 57), Microsoft.Office.Interop.Excel.Range)
        Txt_SetMan4.Value = Rng.Value
        ReleaseComObject(Rng)
        Rng = CType(RngCell(44, 58), Microsoft.Office.Interop.Excel.Range)
        Txt_SetMan5.Value = Rng.Value
        ReleaseComObject(Rng)
        Rng = CType(RngCell(44, 59), Microsoft.Office.Interop.Excel.Range)
        Txt_SetMan6.Value = Rng.Value
        ReleaseComObject(Rng)
        Rng = CType(RngCell(44, 60), Microsoft.Office.Interop.Excel.Range)
        Txt_SetMan7.Value = Rng.Value
        ReleaseComObject(Rng)
        Rng = CType(RngCell(44, 61), Microsoft.Office.Interop.Excel.Range)
        Txt_SetMan8.Value = Rng.Value
        ReleaseComObject(Rng)
        Rng = CType(RngCell(44, 62), Microsoft.Office.Interop.Excel.Range)
        Txt_SetMan9.Value = Rng.Value
        ReleaseComObject(Rng)

        PB.Value = 35
        PB.Refresh()

        Rng = CType(RngCell(1, 1), Microsoft.Office.Interop.Excel.Range)
        ' The A1 text goes as-is into the year box, which SettingFile_Write writes as the first
        ' line.
        Txt_Heisei.Text = Rng.Value
        ReleaseComObject(Rng)

        PB.Value = 40
        PB.Refresh()

        ' Grade and class have their own Try blocks. An empty cell leaves the current value. A
        ' cell that fails conversion, or falls outside the control's range, sets 1 instead of
        ' aborting the load. Finally releases the Range on both paths.
        Try
            Rng = CType(RngCell(1, 3), Microsoft.Office.Interop.Excel.Range)
            If Len(Rng.Value) > 0 Then
                Num_Gakunen.Value = Rng.Value
            End If

        Catch e As Exception
            Num_Gakunen.Value = 1
        Finally
            ReleaseComObject(Rng)
        End Try
        Try
            Rng = CType(RngCell(1, 5), Microsoft.Office.Interop.Excel.Range)
            If Len(Rng.Value) > 0 Then
                Num_Kumi.Value = Rng.Value

            End If
        Catch e As Exception
            Num_Kumi.Value = 1
        Finally
            ReleaseComObject(Rng)
        End Try


        PB.Value = 50
        PB.Refresh()


        '学期情報取得
        Rng = CType(RngCell(1, 2), Microsoft.Office.Interop.Excel.Range)
        ' Only the exact text 後期 selects the second term; 前期, an empty cell or anything else
        ' selects 前期. Changing Checked fires the CheckedChanged handlers, which relabel the slots.
        ' ZenkiKouki is not changed here.
        If Rng.Value() = "前期" Then
            Rad_Kouki.Checked = False
            Rad_Zenki.Checked = True
        ElseIf Rng.Value() = "後期" Then
            Rad_Kouki.Checked = True
            Rad_Zenki.Checked = False
        Else
            Rad_Kouki.Checked = False
            Rad_Zenki.Checked = True
        End If
        ReleaseComObject(Rng)

        PB.Value = 60
        PB.Refresh()

        '個人情報sheet
        'セルを取得
        ReleaseComObject(RngCell)
        ReleaseComObject(Sheet)
        Sheet = CType(Book.Worksheets(2), Microsoft.Office.Interop.Excel.Worksheet)
        RngCell = Sheet.Cells


        Rng = CType(RngCell(4, 43), Microsoft.Office.Interop.Excel.Range)
        TxtTannin.Text = Rng.Value
        ReleaseComObject(Rng)

        ReleaseComObject(RngCell)
        ReleaseComObject(Sheet)

        ' Alerts are off only around Book.Close, so closing does not wait on an Excel dialog. They
        ' are restored before Finally quits Excel.
        EX.DisplayAlerts = False

        '呼び出したBookなどを閉じる処理
        Book.Close()
        ReleaseComObject(Book)
        ReleaseComObject(Books)

        EX.DisplayAlerts = True

        Finally
        '呼び出したApplicationの終了処理
        EX.Quit()
        ReleaseComObject(EX)
        End Try

    End Sub




    ''' <summary>
    ''' Uses the same reset that the load handler applies after an error.
    ''' </summary>
    Private Sub SettingClearBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingClearBtn.Click
        SettingSyokika()
    End Sub

    ''' <summary>
    ''' Restores an empty year and teacher, grade and class 1, the default counts Setting.JYUGYOU4
    ''' to JYUGYOU9, and 前期. Checking Rad_Zenki relabels the slots to April to September. ZenkiKouki
    ''' is left unchanged.
    ''' </summary>
    Sub SettingSyokika()
        Txt_Heisei.Text = ""
        Num_Gakunen.Value = 1
        Num_Kumi.Value = 1
        TxtTannin.Text = ""
        Txt_SetMan4.Value = Setting.JYUGYOU4
        Txt_SetMan5.Value = Setting.JYUGYOU5
        Txt_SetMan6.Value = Setting.JYUGYOU6
        Txt_SetMan7.Value = Setting.JYUGYOU7
        Txt_SetMan8.Value = Setting.JYUGYOU8
        Txt_SetMan9.Value = Setting.JYUGYOU9
        Rad_Zenki.Checked = True
        Rad_Kouki.Checked = False
    End Sub


#End Region


    ''' <summary>
    ''' Sets Gak_nin.Text and enables the sections each form uses. 低学年用 enables only GrSei_Sei. 3年生用
    ''' swaps that for GrSei_Rika, GrSei_Sya, the Tai_Label4 pair and TxtBox_Sougou. 4年生用 also
    ''' enables ChBox_Toku3, and 高学年用 also enables GrSei_Kate. An unknown string shows an error and
    ''' changes nothing.
    ''' </summary>
    Public Sub GAKUNENSET(ByVal Gakunen As String)

        ' 学年設定押下
        If Gakunen = "低学年用" Then
            Gak_nin.Text = "低学年用"
            GrSei_Sei.Enabled = True
            GrSei_Rika.Enabled = False
            GrSei_Sya.Enabled = False
            GrSei_Kate.Enabled = False
            Tai_Label4.Enabled = False
            LblSei_Tai4.Enabled = False
            ChBox_Toku3.Enabled = False
            TxtBox_Sougou.Enabled = False
        ElseIf Gakunen = "3年生用" Then
            Gak_nin.Text = "3年生用"
            GrSei_Sei.Enabled = False
            GrSei_Rika.Enabled = True
            GrSei_Sya.Enabled = True
            Tai_Label4.Enabled = True
            LblSei_Tai4.Enabled = True
            GrSei_Kate.Enabled = False
            ChBox_Toku3.Enabled = False
            TxtBox_Sougou.Enabled = True
        ElseIf Gakunen = "4年生用" Then
            Gak_nin.Text = "4年生用"
            GrSei_Sei.Enabled = False
            GrSei_Rika.Enabled = True
            GrSei_Sya.Enabled = True
            Tai_Label4.Enabled = True
            LblSei_Tai4.Enabled = True
            GrSei_Kate.Enabled = False
            ChBox_Toku3.Enabled = True
            TxtBox_Sougou.Enabled = True
        ElseIf Gakunen = "高学年用" Then
            Gak_nin.Text = "高学年用"
            GrSei_Sei.Enabled = False
            GrSei_Rika.Enabled = True
            GrSei_Sya.Enabled = True
            Tai_Label4.Enabled = True
            LblSei_Tai4.Enabled = True
            GrSei_Kate.Enabled = True
            ChBox_Toku3.Enabled = True
            TxtBox_Sougou.Enabled = True

        Else
            MsgBox("Error!", MsgBoxStyle.Exclamation, "Error!")
        End If

    End Sub

    ''' <summary>
    ''' Each double-click cycles 低学年用, then 3年生用, then 4年生用, then 高学年用, and back to 低学年用. Any other
    ''' text restarts at 低学年用.
    ''' </summary>
    Private Sub Gak_nin_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gak_nin.DoubleClick
        If Gak_nin.Text = "低学年用" Then
            GAKUNENSET("3年生用")

        ElseIf Gak_nin.Text = "3年生用" Then
            GAKUNENSET("4年生用")

        ElseIf Gak_nin.Text = "4年生用" Then
            GAKUNENSET("高学年用")

        ElseIf Gak_nin.Text = "高学年用" Then
            GAKUNENSET("低学年用")

        Else
            GAKUNENSET("低学年用")
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows a fixed page in the embedded WebBrowser1.
        WebBrowser1.Navigate("http://homepage.example/", False)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            ' Only checking the box offers a load; unchecking does nothing. DefaultDesktopOnly
            ' shows the question on the default desktop. A load error is shown in a message box
            ' rather than thrown.
            If CheckBox1.Checked = True Then
                If MessageBox.Show(Gak_nin.Text & "データを読み込みますか？", Setting.App_Ver, MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, _
                MessageBoxOptions.DefaultDesktopOnly, False) = Windows.Forms.DialogResult.Yes Then
                    Dim Syuban As Integer = NumericUpDown1.Value
                    SeisekiYomikomi(Syuban)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
        End Try
    End Sub

    Private Sub TxtBox_Sougou_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBox_Sougou.TextChanged
        ' Each comment box recounts on every keystroke. The codes are 1 高評 (TxtBox_KouSyo), 2 各教科,
        ' 3 特別活動 and 4 総合所見, as matched in ValidatingSyoken.
        ValidatingSyoken(4)
    End Sub

    Private Sub TxtBox_KouSyo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBox_KouSyo.TextChanged
        ValidatingSyoken(1)
    End Sub

    Private Sub TxtBox_TokuSyo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBox_TokuSyo.TextChanged
        ValidatingSyoken(3)
    End Sub

    Private Sub TxtBox_KakuKyoSyo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBox_KakuKyoSyo.TextChanged
        ValidatingSyoken(2)
    End Sub

    Private Sub PreviewBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreviewBtn.Click
        ExcelPreview()

    End Sub

    ''' <summary>
    ''' Form4 is shown modeless and filled after Show by copying the four comment texts. This
    ''' handler copies nothing back from it.
    ''' </summary>
    Private Sub Btn_OpenForm4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OpenForm4.Click
        Dim frmx As New Form4
        frmx.Owner = Me
        frmx.Show()
        ' The 総合 box in Form4 is disabled for 低学年用, in line with GAKUNENSET disabling it here.
        If Gak_nin.Text = "低学年用" Then
            frmx.TxtBox_Sougou.Enabled = False
        End If
        frmx.TxtBox_KouSyo.Text = TxtBox_KouSyo.Text
        frmx.TxtBox_KakuKyoSyo.Text = TxtBox_KakuKyoSyo.Text
        frmx.TxtBox_TokuSyo.Text = TxtBox_TokuSyo.Text
        frmx.TxtBox_Sougou.Text = TxtBox_Sougou.Text
    End Sub

    ''' <summary>
    ''' Counts length in full-width characters by halving the Shift_JIS byte count. For example, あいう
    ''' is 6 bytes and shows 3, while abc is 3 bytes and shows 1.5. LenBeforde is Decimal, so the
    ''' half stays visible. The limit shown depends on Gak_nin.Text. In cases 1 to 3, text matching
    ''' no case leaves the label unchanged.
    ''' </summary>
    Private Sub ValidatingSyoken(ByVal R As Integer)

        Select Case R
            Case 1 '高評
                Dim BAfter As Integer
                Dim LenKoudou As Integer
                Dim LenBeforde As Decimal
                Try
                    BAfter = Len(TxtBox_KouSyo.Text)
                    LenKoudou = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(TxtBox_KouSyo.Text)
                    LenBeforde = LenKoudou / 2
                    Select Case Gak_nin.Text
                        Case "低学年用"
                            KoudouMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角140字/10行入力可能です。"
                        Case "3年生用", "4年生用"
                            KoudouMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角126字/9行入力可能です。"
                        Case "高学年用"
                            KoudouMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角126字/9行入力可能です。"
                    End Select

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
                End Try

            Case 2 '各教科
                Dim BAfter As Integer
                Dim LenKoudou As Integer
                Dim LenBeforde As Decimal
                Try
                    BAfter = Len(TxtBox_KakuKyoSyo.Text)
                    LenKoudou = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(TxtBox_KakuKyoSyo.Text)
                    LenBeforde = LenKoudou / 2
                    Select Case Gak_nin.Text
                        Case "低学年用"
                            KyoukaMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角224字/16行入力可能です。"
                        Case "3年生用", "4年生用"
                            KyoukaMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角196字/14行入力可能です。"
                        Case "高学年用"
                            KyoukaMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角224字/16行入力可能です。"
                    End Select
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
                End Try


            Case 3 '特別活動
                Dim BAfter As Integer
                Dim LenKoudou As Integer
                Dim LenBeforde As Decimal
                Try
                    BAfter = Len(TxtBox_TokuSyo.Text)
                    LenKoudou = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(TxtBox_TokuSyo.Text)
                    LenBeforde = LenKoudou / 2
                    Select Case Gak_nin.Text
                        Case "低学年用"
                            TokubetsuMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角140字/10行入力可能です。"
                        Case "3年生用", "4年生用"
                            TokubetsuMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角112字/8行入力可能です。"
                        Case "高学年用"
                            TokubetsuMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角112字/8行入力可能です。"
                    End Select
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
                End Try
            ' For 低学年用, Case Else shows no count, matching GAKUNENSET disabling TxtBox_Sougou for
            ' that form.
            Case 4 '総合所見
                Dim BAfter As Integer
                Dim LenSougou As Integer
                Dim LenBeforde As Decimal
                Try
                    BAfter = Len(TxtBox_Sougou.Text)
                    LenSougou = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(TxtBox_Sougou.Text)
                    LenBeforde = LenSougou / 2
                    Select Case Gak_nin.Text
                        Case "3年生用", "4年生用"
                            SougouMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角98字/7行入力可能です。"
                        Case "高学年用"
                            SougouMoji.Text = "入力文字数は" & LenBeforde & "文字です。" & vbCrLf & "最大全角112字/8行入力可能です。"
                        Case Else
                            SougouMoji.Text = "文字数は　です。"
                    End Select
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
                End Try

        End Select
    End Sub

    Private Sub 余白設定ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenu_MarginSet.Click
        ' Opens the margin form modeless, owned by this form.
        Dim MarginSettex As New MarginSET_Form()
        MarginSettex.Owner = Me
        MarginSettex.Show()
    End Sub

    Private Sub 全てクリアToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 全てクリアToolStripMenuItem.Click
        Dim Ret As MsgBoxResult = MsgBox(" 現在入力されている情報を消去しますか？" & vbCrLf & _
                                   "既に書き出されているデータは削除されません。", MsgBoxStyle.YesNo, Setting.App_Ver)
        ' Syokika clears the current input only after a Yes. The message notes that data already
        ' written out is kept.
        If Ret = MsgBoxResult.Yes Then
            Syokika()
        End If
    End Sub

    Private Sub 情報ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 情報ToolStripMenuItem1.Click

        ' Shows the version strings from Setting and Setting.MADE_BY.
        MsgBox(Setting.App_Ver & vbCrLf & _
               Setting.App_Ver_sub & "　2011年" & vbCrLf & _
                Setting.MADE_BY & vbCrLf & _
               "contact@mail.example", MsgBoxStyle.Information, Setting.App_Ver)

    End Sub

    Private Sub 認証ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 認証ToolStripMenuItem.Click
        Dim Znksaku As String
        ' The prompt shows Setting.PassWord and Setting.PassWord2 joined as the registration ID.
        Znksaku = InputBox("パスワードを入力してください。" & vbCrLf & _
                           "パスワードを取得していない場合はメールにて以下の登録ナンバーを送ってください。" & vbCrLf & _
                           vbCrLf & "登録ID　[　" & Setting.PassWord & Setting.PassWord2 & "　]", _
                           "", "")
        ' An empty answer, which InputBox also returns on Cancel, does nothing. A matching code
        ' disables this menu item, enables 書出セル番号変更 and sets My.Settings.PassN. Any other answer
        ' shows an error, and the user can retry.
        Select Case Znksaku
            Case ""
            Case Setting.PassCode2 & Setting.PassWord / Setting.PassCode
                NotifyIcon1.BalloonTipText = "登録ありがとうございます。" & vbCrLf & "認証が完了しました。"
                NotifyIcon1.ShowBalloonTip(50)
                MsgBox("認証が完了しました。" & vbCrLf & _
               "ツールバーの[編集]の[設定]から設定ができます。", MsgBoxStyle.Information, Setting.App_Ver)
                認証ToolStripMenuItem.Enabled = False
                書出セル番号変更ToolStripMenuItem.Enabled = True
                My.Settings.PassN = True
            Case Else
                MsgBox("パスワードが違います。" & vbCrLf & _
                      "大文字・小文字に気をつけてもう一度入力してください。", MsgBoxStyle.Critical, Setting.App_Ver)
        End Select
    End Sub

    Private Sub SET低学年用TSMItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SET低学年用TSMItem.Click
        ' These four menu items set a grade form directly, without the double-click cycle.
        GAKUNENSET("低学年用")
    End Sub

    Private Sub SET3年生用TSMItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SET3年生用TSMItem.Click
        GAKUNENSET("3年生用")
    End Sub

    Private Sub SET4年生用TSMItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SET4年生用TSMItem.Click
        GAKUNENSET("4年生用")
    End Sub

    Private Sub SET高学年用TSMItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SET高学年用TSMItem.Click
        GAKUNENSET("高学年用")
    End Sub


End Class
