' Copies one student's record from the form into a single worksheet row through Excel interop. The
' row comes from the attendance number, column 2 gets TextBox1's text, and each later block of
' columns gets label texts for one subject, looked up by name in a control table, followed by
' checkbox marks. Gak_nin.Text decides which subject blocks are filled and which are blanked. Each
' cell Range is released with MRComObject right after writing, and the progress bar advances
' between blocks.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' App and Book are not used here. The progress steps add 8, then jump to 50 and add 18 more,
    ''' ending at 68, so PB.Maximum must be at least 68 or an assignment throws.
    ''' </summary>
    Private Sub Btn_Save_Sheet2(App As Excel.Application, Book As Excel.Workbook, Sheet As Excel.Worksheet, PB As ProgressBar)
        Dim r As Excel.Range
        Dim R1 As Excel.Range
        Dim i As Integer        '回数
        Dim Row As Integer      '行
        Dim Line As Integer     '列
        Dim No As Integer       '出席番号
        Dim ctrlList As Hashtable
        R1 = Sheet.Cells
        ' Every later lookup uses a built name such as LblSei_Koku3 as a key and reads .Text or
        ' .Checked from the result, so a name missing from this table makes that access fail.
        ctrlList = CreateControlCollection(Me)
        '出席番号セット
        No = Convert.ToInt32(NumericUpDown1.Value)  '行を取得
        ' Row 10 holds attendance number 1, so for example number 30 writes to row 39.
        Row = (No + 9)

        r = R1(Row, 2)   '開始位置 
        r.Value = TextBox1.Text
        MRComObject(r, False)
        '--- 「国語」に書き込むデータ
        PB.Value += 4
        PB.Refresh()
        For i = 1 To 5 Step 1    '回数
            ' i from 1 to 5 gives columns 4 to 8, leaving column 3 untouched.
            Line = i + 3                        '　　列
            r = R1(Row, Line)
            Dim Name As String = ("LblSei_Koku" & i)
            r.Value = ctrlList.Item(Name).Text
            MRComObject(r, False)
        Next

        '--- 「社会」に書き込むデータ

        '<-- 低学年用の処理
        For i = 1 To 4 Step 1    '回数
            Line = i + 8                        '　　列
            r = R1(Row, Line)
            ' For 低学年用 these columns, 9 to 12, are written empty rather than skipped, so values
            ' left from an earlier choice are overwritten.
            If Gak_nin.Text <> "低学年用" Then
                Dim Name As String = ("LblSei_Sya" & i)
                r.Value = ctrlList.Item(Name).Text
            Else
                r.Value = ""
            End If
            MRComObject(r, False)
        Next
        '--低学年用　ここまで -->
        PB.Value += 2
        PB.Refresh()

        '--- 「算数」に書き込むデータ
        For i = 1 To 4 Step 1    '回数
            Line = i + 12                       '　　列
            r = R1(Row, Line)
            Dim Name As String = ("LblSei_San" & i)
            r.Value = ctrlList.Item(Name).Text
            MRComObject(r, False)
        Next
        '--- 「理科」に書き込むデータ

        '<-- 低学年用の処理
        For i = 1 To 4 Step 1    '回数
            Line = i + 16                       '　　列
            r = R1(Row, Line)
            If Gak_nin.Text <> "低学年用" Then
                Dim Name As String = ("LblSei_Rika" & i)
                r.Value = ctrlList.Item(Name).Text
            Else
                r.Value = ""
            End If
            MRComObject(r, False)
        Next
        '--低学年用　ここまで -->
        PB.Value += 2
        PB.Refresh()

        '--- 「生活」に書き込むデータ

        '<-- 低学年用の処理
        For i = 1 To 3 Step 1    '回数
            Line = i + 20                        '　　列
            r = R1(Row, Line)
            ' The test is reversed here: only 低学年用 fills columns 21 to 23, and every other value
            ' blanks them.
            If Gak_nin.Text = "低学年用" Then
                Dim Name As String = ("LblSei_Sei" & i)
                r.Value = ctrlList.Item(Name).Text
            Else
                r.Value = ""
            End If
            MRComObject(r, False)
        Next
        '--低学年用　ここまで -->

        '--- 「音楽」に書き込むデータ
        For i = 1 To 4 Step 1    '回数
            Line = i + 23                       '　　列
            r = R1(Row, Line)
            Dim Name As String = ("LblSei_On" & i)
            r.Value = ctrlList.Item(Name).Text
            MRComObject(r, False)
        Next
        ' Set absolutely, so this point always shows 50 whatever the earlier steps added.
        PB.Value = 50
        PB.Refresh()

        '--- 「図画工作」に書き込むデータ
        For i = 1 To 4 Step 1    '回数
            Line = i + 27                       '　　列
            r = R1(Row, Line)
            Dim Name As String = ("LblSei_Zuga" & i)
            r.Value = ctrlList.Item(Name).Text
            MRComObject(r, False)
        Next
        '--- 「家庭」に書き込むデータ

        '<--- 高学年用の処理
        For i = 1 To 4 Step 1    '回数
            Line = i + 31                        '　　列
            r = R1(Row, Line)
            ' Only 高学年用 fills columns 32 to 35; any other text, 低学年用 included, clears them.
            If Gak_nin.Text = "高学年用" Then
                Dim Name As String = ("LblSei_Kate" & i)
                r.Value = ctrlList.Item(Name).Text
            Else
                r.Value = ""
            End If
            MRComObject(r, False)
        Next
        '--高学年用　ここまで -->
        PB.Value += 2
        PB.Refresh()
        '--- 「体育」に書き込むデータ

        '<-- 特定の「低学年用」という文字列が選択された場合の、行ごとのデータ
        For i = 1 To 4 Step 1
            Line = i + 35
            r = R1(Row, Line)
            Dim Name As String = ("LblSei_Tai" & i)
            ' With 低学年用 only the fourth column, 39, is cleared; columns 36 to 38 are still
            ' written.
            If Gak_nin.Text = "低学年用" And i = 4 Then
                r.Value = ""
            Else
                r.Value = ctrlList.Item(Name).Text
            End If
            MRComObject(r, False)
        Next

        '<-- 「Line 40」から「Line 43」にかけてのチェックボックスデータの書き込み

        For i = 1 To 4 Step 1
            Line = i + 39
            Dim Cbx As Object = ("ChBox_Toku" & i)
            r = R1(Row, Line)
            If ctrlList.Item(Cbx).Checked = True Then
                ' A checked box is stored as the mark ○ and an unchecked one as an empty cell.
                r.Value = "○"
            Else
                r.Value = ""
            End If
            MRComObject(r, False)
            PB.Value += 1
            PB.Refresh()
        Next

        '<-- 「Line 44」から「Line 53」にかけてのチェックボックスデータの書き込み

        For i = 1 To 10 Step 1
            ' i from 1 to 10 covers columns 44 to 53, right after the four columns 40 to 43 above.
            Line = i + 43
            Dim Cbx As Object = ("ChBox_Kou" & i)
            r = R1(Row, Line)
            If ctrlList.Item(Cbx).Checked = True Then
                r.Value = "○"
            Else
                r.Value = ""
            End If
            MRComObject(r, False)
            PB.Value += 1
            PB.Refresh()
        Next
        '-- Line44 から 53です

        'セル R1 の開放
        MRComObject(R1, False)
        PB.Value += 2
        PB.Refresh()
    End Sub
End Class
