' Fills the student-detail controls on Form1 from one row of an open Excel worksheet, and lets the
' grade labels filled by that load be changed later by double-clicking them. The loader reads
' columns 2 through 81 of the row in a fixed left-to-right layout. It forces each grade label to
' A, B or C, sets checkboxes from a "○" mark, copies text and whole-number cells, and moves two
' progress bars forward as it goes. Controls are found by building their names as strings and
' looking them up in the table from CreateControlCollection, so control names and column offsets
' must stay in step. Every double-click handler passes the clicked label to Koku_ABC.
Imports Microsoft.Office.Core      '更新
Imports System.Resources
Imports Microsoft.Office.Interop   'マニフェストを変え.NET4以上にしないと実行時にファイルがないが表示される
Imports Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices '追加
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------------------------
    '学年末成績の読込
    '----------------------------------------------------------------------------------
    Private Sub SeisekiYomikomi_Sheet1(ByVal App As Excel.Application, ByVal Book As Excel.Workbook, ByVal Sheet As Excel.Worksheet, ByVal PB As ProgressBar, ByVal N As Integer)

        ' Reads sheet row N + 3, so N = 1 reads row 4. Both PB and ProgBar1 need a Maximum of at
        ' least 80, because ProgressBar.Value throws for values outside Minimum..Maximum.
        Dim Name As String
        Dim Row_S As Integer
        Dim i As Integer
        Dim Rng As Excel.Range

        ' Myarray is indexed by control name. A name missing from it yields Nothing, and the
        ' late-bound .Text or .Checked call on it then throws, so every name built below must
        ' match a real control.
        Dim Myarray As Hashtable
        Myarray = CreateControlCollection(Me)

        ' Every cell below is read through this range as .Item(row, column), one Range at a time.
        ' Each Range is handed to MRComObject before the Rng variable is reused.
        Dim xlCells As Excel.Range = Sheet.Cells

        With xlCells

            '- 行設定
            Row_S = N + 3

            '組・座席番号   
            PB.Value = 20 : PB.Refresh()

            Rng = .Item(Row_S, 2)
            With Rng
                ' An empty cell or a single character leaves TextBox1 holding the previous
                ' student's text.
                If Len(.Value) > 1 Then
                    TextBox1.Text = .Value
                End If
            End With
            MRComObject(Rng, False)

            '性別
            Rng = .Item(Row_S, 81)
            With Rng
                ' Only "女" selects that item; an empty or unexpected value falls back to "男".
                Select Case .Value
                    Case "男" : ComDanJyo.SelectedItem = "男"
                    Case "女" : ComDanJyo.SelectedItem = "女"
                    Case Else : ComDanJyo.SelectedItem = "男"
                End Select
            End With
            MRComObject(Rng, False)

            'ラベル読込み
            Dim M As Integer


            ' Grade labels take consecutive columns per subject: Koku 3-7, Sya 8-11, San 12-15,
            ' Rika 16-19, Sei 20-22, On 23-26, Zuga 27-30, Kate 31-34 and Tai 35-38. For example,
            ' i = 2 here reads column 4 into LblSei_Koku2.
            For i = 1 To 5
                Dim Row As Integer
                Row = i + 2

                Name = "LblSei_Koku" & i
                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    ' Only the exact strings A, B and C are kept. An empty cell, a lowercase
                    ' letter or a trailing space all become "B", so a loaded label always shows
                    ' one of the three grades.
                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next

            ' Row here is a column number: i + 7 gives columns 8-11, right after the five Koku
            ' columns.
            For i = 1 To 4
                Dim Row As Integer
                Row = i + 7

                Name = "LblSei_Sya" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next


            For i = 1 To 4
                Dim Row As Integer
                Row = i + 11

                Name = "LblSei_San" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next

            ' ProgBar1 is first set at this point, at 30, while PB was already moved to 20 before
            ' the class cell was read.
            ProgBar1.Value = 30 : ProgBar1.Refresh() : PB.Value = 30 : PB.Refresh()


            For i = 1 To 4
                Dim Row As Integer
                Row = i + 15

                Name = "LblSei_Rika" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next

            ' Only three Sei labels exist, so this group spans columns 20-22 and the next group
            ' starts at 23.
            For i = 1 To 3
                Dim Row As Integer
                Row = i + 19

                Name = "LblSei_Sei" & i
                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next

            For i = 1 To 4
                Dim Row As Integer
                Row = i + 22
                Name = "LblSei_On" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next

            For i = 1 To 4
                Dim Row As Integer
                Row = i + 26

                Name = "LblSei_Zuga" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next

            For i = 1 To 4
                Dim Row As Integer
                Row = i + 30

                Name = "LblSei_Kate" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next

            For i = 1 To 4
                Dim Row As Integer
                Row = i + 34

                Name = "LblSei_Tai" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    Myarray(Name).Text = .Value

                    Select Case Myarray(Name).Text
                        Case "A", "B", "C"
                        Case Else : Myarray(Name).Text = "B"
                    End Select
                End With
                MRComObject(Rng, False)
            Next

            ProgBar1.Value = 40 : ProgBar1.Refresh() : PB.Value = 40 : PB.Refresh()

            ' Columns 39-48 hold ten checkbox marks. Each step adds 1 to both bars, taking them
            ' from 40 to 50 before they are set to 55.
            For i = 1 To 10
                Dim Row As Integer
                Row = i + 38

                Name = "ChBox_Kou" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    ' Only the exact mark "○" checks the box. An empty cell compares as an empty
                    ' string and unchecks it, so ticks left from a previous student are cleared.
                    If .Value = "○" Then
                        Myarray(Name).Checked = True
                    Else
                        Myarray(Name).Checked = False
                    End If
                End With
                MRComObject(Rng, False)

                ProgBar1.Value += 1 : ProgBar1.Refresh()
                PB.Value += 1 : PB.Refresh()
            Next

            ProgBar1.Value = 55 : ProgBar1.Refresh() : PB.Value = 55 : PB.Refresh()

            ' Columns 49-52 fill ChBox_Toku1-4, and the +2 steps move both bars from 55 to 63
            ' before they jump to 70.
            For i = 1 To 4
                Dim Row As Integer
                Row = i + 48

                Name = "ChBox_Toku" & i

                Rng = .Item(Row_S, Row)
                With Rng
                    If .Value = "○" Then
                        Myarray(Name).Checked = True
                    Else
                        Myarray(Name).Checked = False
                    End If
                End With
                MRComObject(Rng, False)

                ProgBar1.Value += 2 : ProgBar1.Refresh() : PB.Value += 2 : PB.Refresh()
            Next

            '校章
            Rng = .Item(Row_S, 53)
            ' Columns 53-56 are copied straight into four text boxes with no grade or number rule.
            ' An empty cell leaves the box empty, and a number arrives as its string form.
            With Rng
                TxtBox_KouSyo.Text = .Value
            End With
            MRComObject(Rng, False)
            '特章
            Rng = .Item(Row_S, 54)
            With Rng
                TxtBox_TokuSyo.Text = .Value
            End With
            MRComObject(Rng, False)
            '総合
            Rng = .Item(Row_S, 55)
            With Rng
                TxtBox_Sougou.Text = .Value
            End With
            MRComObject(Rng, False)
            '顕微鏡
            Rng = .Item(Row_S, 56)
            With Rng
                TxtBox_KakuKyoSyo.Text = .Value
            End With
            MRComObject(Rng, False)

            ProgBar1.Value = 70 : ProgBar1.Refresh() : PB.Value = 70 : PB.Refresh()


            ' The four count groups each span six columns: JyuMan 57-62, SyuteiMan 63-68, KesMan
            ' 69-74 and SyuMan 75-80. The gender cell in column 81 comes after them.
            For i = 1 To 6

                ' Because + binds tighter than &, i + 3 is added before the strings are joined. So
                ' i = 1 builds "Lb_JyuMan4", and the loop fills labels 4 through 9, while M picks
                ' the column.
                Name = "Lb_JyuMan" & i + 3
                M = i + 56

                Rng = .Item(Row_S, M)
                With Rng
                    ' An empty cell gives 0 here, a fraction is rounded to even (2.5 becomes 2)
                    ' and any non-numeric text also gives 0.
                    Myarray(Name).Text = If(IsNumeric(.Value), CInt(.Value), 0)
                End With
                MRComObject(Rng, False)
            Next

            For i = 1 To 6

                ' Same pattern with columns 63-68: i = 1 puts column 63 into Lb_SyuteiMan4.
                Name = "Lb_SyuteiMan" & i + 3
                M = i + 62
                Rng = .Item(Row_S, M)
                With Rng
                    Myarray(Name).Text = If(IsNumeric(.Value), CInt(.Value), 0)
                End With
                MRComObject(Rng, False)
            Next

            ProgBar1.Value = 80 : ProgBar1.Refresh() : PB.Value = 80 : PB.Refresh()

            For i = 1 To 6

                ' i = 6 here puts column 74 into Lb_KesMan9.
                Name = "Lb_KesMan" & i + 3
                M = i + 68
                Rng = .Item(Row_S, M)
                With Rng
                    Myarray(Name).Text = If(IsNumeric(.Value), CInt(.Value), 0)
                End With
                MRComObject(Rng, False)
            Next

            For i = 1 To 6
                ' This last count group ends at column 80, leaving both bars at 80 when the method
                ' returns.
                Name = "Lb_SyuMan" & i + 3
                M = i + 74
                Rng = .Item(Row_S, M)
                With Rng
                    Myarray(Name).Text = If(IsNumeric(.Value), CInt(.Value), 0)
                End With
                MRComObject(Rng, False)
            Next

        End With

        ' Handed over only after the With block, since every cell Range above was taken from it.
        MRComObject(xlCells, False)

    End Sub

    '---------------------------------------------------------------------------------------------------------
    'ダブルクリックでA.B.Cの変換
    '---------------------------------------------------------------------------------------------------------

    Private Sub LblSei_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_Koku1.DoubleClick _
                                                              , LblSei_Koku2.DoubleClick, LblSei_Koku3.DoubleClick _
                                                              , LblSei_Koku4.DoubleClick, LblSei_Koku5.DoubleClick
        ' The nine handlers cover every grade-label group loaded above, and each sends the clicked
        ' label as sender to Koku_ABC. A new grade group would need its labels added to a Handles
        ' list here.
        Koku_ABC(sender)
    End Sub

    ''' <summary>
    ''' San labels come from columns 12-15 of the row and share the same routine.
    ''' </summary>
    Private Sub LblSei_San_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_San1.DoubleClick _
                                                                  , LblSei_San2.DoubleClick, LblSei_San3.DoubleClick _
                                                                  , LblSei_San4.DoubleClick
        Koku_ABC(sender)
    End Sub

    ''' <summary>
    ''' Sei has three labels, matching the three columns 20-22 read by the loader.
    ''' </summary>
    Private Sub LblSei_Sei_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_Sei1.DoubleClick _
                                                                  , LblSei_Sei2.DoubleClick, LblSei_Sei3.DoubleClick
        Koku_ABC(sender)
    End Sub

    Private Sub LblSei_On1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_On1.DoubleClick _
                                                                  , LblSei_On2.DoubleClick, LblSei_On3.DoubleClick _
                                                                  , LblSei_On4.DoubleClick
        Koku_ABC(sender)
    End Sub

    Private Sub LblSei_Zuga1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_Zuga1.DoubleClick _
                                                                  , LblSei_Zuga2.DoubleClick, LblSei_Zuga3.DoubleClick _
                                                                  , LblSei_Zuga4.DoubleClick
        Koku_ABC(sender)
    End Sub
    ''' <summary>
    ''' Tai labels come from columns 35-38 of the row.
    ''' </summary>
    Private Sub LblSei_Tai1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_Tai1.DoubleClick _
                                                                  , LblSei_Tai2.DoubleClick, LblSei_Tai3.DoubleClick _
                                                                  , LblSei_Tai4.DoubleClick
        Koku_ABC(sender)
    End Sub

    Private Sub LblSei_Kate_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_Kate1.DoubleClick _
                                                                  , LblSei_Kate2.DoubleClick, LblSei_Kate3.DoubleClick _
                                                                  , LblSei_Kate4.DoubleClick
        Koku_ABC(sender)
    End Sub

    Private Sub LblSei_Rika_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_Rika1.DoubleClick _
                                                                  , LblSei_Rika2.DoubleClick, LblSei_Rika3.DoubleClick _
                                                                  , LblSei_Rika4.DoubleClick
        Koku_ABC(sender)
    End Sub
    ''' <summary>
    ''' Sya labels, read from columns 8-11, also go through Koku_ABC, just like every other group.
    ''' </summary>
    Private Sub LblSei_Sya_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblSei_Sya1.DoubleClick _
                                                                  , LblSei_Sya2.DoubleClick, LblSei_Sya3.DoubleClick _
                                                                  , LblSei_Sya4.DoubleClick
        Koku_ABC(sender)
    End Sub
End Class
