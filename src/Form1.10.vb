' Reads one worksheet of an Excel workbook into form-level fields through Office automation.
' Excel_Yomikomi opens the file in a fresh Excel instance and selects the sheet given by its
' index. It then reads 24 single ranges into the shared fields Jyu*, Syutei*, Kes* and Syuseki*,
' numbered 4 to 9. The text of Gak_nin picks which of three sets of range addresses is used. Other
' code in the class has to set those address fields, Exl_Visible and Gak_nin before the call, and
' it reads the filled fields afterwards.
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exl_FilePath is passed unchanged to Workbooks.Open, so it must name a file Excel can open. R
    ''' picks the sheet. The method returns nothing and reports results only through class fields
    ''' that it overwrites. For example, with R = 2 and Gak_nin.Text = "4年生用", the second entry of
    ''' Worksheets is read, using the Chug_ addresses. On an unrecognised grade text, no field is
    ''' touched, so every field keeps whatever an earlier call left in it.
    ''' </summary>
    Private Sub Excel_Yomikomi(ByVal Exl_FilePath As String, ByVal R As Integer)

        'Excelアプリケーションオブジェクトの変数宣言とインスタンス化
        Dim exlAPP As Excel.Application   'Excelアプリケーション取得
        ' Each call creates its own Excel application object and quits it before returning, also
        ' when a read fails. Nothing is kept open between calls.
        exlAPP = CreateObject("Excel.Application")
        ' These four start as Nothing so the Finally block can tell which objects were actually
        ' obtained. If Open throws, exlBOOK stays Nothing and the Close step is skipped.
        Dim exlBOOK As Excel.Workbook = Nothing
        Dim exlBOOKS As Excel.Workbooks = Nothing
        Dim exlSheet As Excel.Worksheet = Nothing
        ' exlCells is filled from exlSheet.Cells only so that the Finally block can pass it to
        ' MRComObject with the other objects. No value is read through it.
        Dim exlCells As Excel.Range = Nothing
        ' CreateObject sits above this Try. If Excel cannot be started, the error leaves the
        ' method before any cleanup code, and no other object exists yet.
        Try

        'Excelの可視/不可視の選択
        exlAPP.Visible = Exl_Visible

        'ブックオブジェクトの変数宣言とインスタンス化
        ' Workbooks is kept in its own variable instead of chaining exlAPP.Workbooks.Open. That
        ' way this collection object can also be handed to MRComObject at the end.
        exlBOOKS = exlAPP.Workbooks

        'ワークブックを開く(=エクセルファイルを開く)
        exlBOOK = exlBOOKS.Open(Exl_FilePath)

        'シートを開く
        ' R is a 1-based index into the book's Worksheets collection. An index outside 1 to the
        ' sheet count raises an error here. This method catches nothing; the Finally block below
        ' still closes the book and quits Excel before the error reaches the caller.
        exlSheet = exlBOOK.Worksheets(R)

        'アラートを非表示にする
        exlAPP.DisplayAlerts = False

        'セルオブジェクトの変数宣言とインスタンス化
        exlCells = exlSheet.Cells
        ' One variable is reused for all 24 reads. Each range is handed to MRComObject right after
        ' its Value is taken, before the variable is pointed at the next range. Because exlRange
        ' is declared inside the Try, the Finally block cannot reach it. Any range not yet passed
        ' on when an error occurs is simply never handed over.
        Dim exlRange As Excel.Range

        '学年ごとのセル位置設定
        If Gak_nin.Text = "低学年用" Then
            '授業時数
            exlRange = exlSheet.Range(Teig_NissJyugyo4_Range)
            ' Value is assigned to the field with no conversion or check in this method. So the
            ' declared type of Jyu4Gatsu and its siblings decides what happens when a cell is
            ' empty, holds text, or the address covers more than one cell. Range is called on
            ' exlSheet, so an address without a sheet name is resolved against sheet R.
            Jyu4Gatsu = exlRange.Value
            ' The trailing comments in this file describe each MRComObject call as a release. The
            ' False argument is the same at every call site in this file.
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissJyugyo5_Range)
            Jyu5Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissJyugyo6_Range)
            Jyu6Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissJyugyo7_Range)
            Jyu7Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissJyugyo8_Range)
            Jyu8Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissJyugyo9_Range)
            Jyu9Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '修得学力
            exlRange = exlSheet.Range(Teig_NissSyutei4_Range)
            ' The Syutei fields take their six addresses from the Teig_NissSyutei fields, in the
            ' same 4-to-9 order as the group above. Each field maps to exactly one address field,
            ' so adding a column means adding a matching address field and a read-and-pass pair.
            Syutei4 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyutei5_Range)
            Syutei5 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyutei6_Range)
            Syutei6 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyutei7_Range)
            Syutei7 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyutei8_Range)
            Syutei8 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyutei9_Range)
            Syutei9 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '欠席数
            exlRange = exlSheet.Range(Teig_NissKesseki4_Range)
            ' The Kes fields are filled the same way. The fields assigned are identical across all
            ' three branches; only the address prefix (Teig_, Chug_, Koug_) differs. Code reading
            ' these fields afterwards therefore does not need to know which branch ran.
            Kes4Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissKesseki5_Range)
            Kes5Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissKesseki6_Range)
            Kes6Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissKesseki7_Range)
            Kes7Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissKesseki8_Range)
            Kes8Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissKesseki9_Range)
            Kes9Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '出席日数
            exlRange = exlSheet.Range(Teig_NissSyusseki4_Range)
            ' The Syuseki fields are the last group in this branch. The order of the groups does
            ' not matter to the reads, because each assignment depends only on its own address
            ' field.
            Syuseki4 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyusseki5_Range)
            Syuseki5 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyusseki6_Range)
            Syuseki6 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyusseki7_Range)
            Syuseki7 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyusseki8_Range)
            Syuseki8 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Teig_NissSyusseki9_Range)
            Syuseki9 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
        ElseIf Gak_nin.Text = "3年生用" Or Gak_nin.Text = "4年生用" Then
            '授業時数
            exlRange = exlSheet.Range(Chug_NissJyugyo4_Range)
            ' This branch mirrors the previous one line for line, swapping the Teig_ addresses for
            ' Chug_. A change to the layout of one set should be checked against the other two.
            Jyu4Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissJyugyo5_Range)
            Jyu5Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissJyugyo6_Range)
            Jyu6Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissJyugyo7_Range)
            Jyu7Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissJyugyo8_Range)
            Jyu8Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissJyugyo9_Range)
            Jyu9Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '修得学力
            exlRange = exlSheet.Range(Chug_NissSyutei4_Range)
            Syutei4 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyutei5_Range)
            Syutei5 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyutei6_Range)
            Syutei6 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyutei7_Range)
            Syutei7 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyutei8_Range)
            Syutei8 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyutei9_Range)
            Syutei9 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '欠席数
            exlRange = exlSheet.Range(Chug_NissKesseki4_Range)
            Kes4Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissKesseki5_Range)
            Kes5Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissKesseki6_Range)
            Kes6Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissKesseki7_Range)
            Kes7Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissKesseki8_Range)
            Kes8Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissKesseki9_Range)
            Kes9Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '出席日数
            exlRange = exlSheet.Range(Chug_NissSyusseki4_Range)
            Syuseki4 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyusseki5_Range)
            Syuseki5 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyusseki6_Range)
            Syuseki6 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyusseki7_Range)
            Syuseki7 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyusseki8_Range)
            Syuseki8 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Chug_NissSyusseki9_Range)
            Syuseki9 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
        ElseIf Gak_nin.Text = "高学年用" Then
            '授業時数
            exlRange = exlSheet.Range(Koug_NissJyugyo4_Range)
            ' This branch also fills the same 24 fields, in the same group order, this time from
            ' the Koug_ addresses.
            Jyu4Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissJyugyo5_Range)
            Jyu5Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissJyugyo6_Range)
            Jyu6Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissJyugyo7_Range)
            Jyu7Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissJyugyo8_Range)
            Jyu8Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissJyugyo9_Range)
            Jyu9Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '修得学力
            exlRange = exlSheet.Range(Koug_NissSyutei4_Range)
            Syutei4 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyutei5_Range)
            Syutei5 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyutei6_Range)
            Syutei6 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyutei7_Range)
            Syutei7 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyutei8_Range)
            Syutei8 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyutei9_Range)
            Syutei9 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '欠席数
            exlRange = exlSheet.Range(Koug_NissKesseki4_Range)
            Kes4Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissKesseki5_Range)
            Kes5Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissKesseki6_Range)
            Kes6Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissKesseki7_Range)
            Kes7Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissKesseki8_Range)
            Kes8Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissKesseki9_Range)
            Kes9Gatsu = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            '出席日数
            exlRange = exlSheet.Range(Koug_NissSyusseki4_Range)
            Syuseki4 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyusseki5_Range)
            Syuseki5 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyusseki6_Range)
            Syuseki6 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyusseki7_Range)
            Syuseki7 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyusseki8_Range)
            Syuseki8 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
            exlRange = exlSheet.Range(Koug_NissSyusseki9_Range)
            Syuseki9 = exlRange.Value
            MRComObject(exlRange, False)                                        '「COMオブジェクト」を開放
        Else
            ' An unknown grade text only shows this message; no exception is raised. Control then
            ' goes on to the Finally block, so the workbook is still closed and Excel still quits.
            ' The caller gets no signal beyond the dialog and must not assume the fields were
            ' refreshed.
            MsgBox("Error!" & vbCrLf & "[個人シート学年設定エラー:0006]", MsgBoxStyle.Exclamation, "Error!")
        End If
        Finally
        '解放処理
        MRComObject(exlCells, False)                                                'セル・オブジェクトの解放
        ' When the sheet lookup or the Cells call failed, exlCells and exlSheet can still be
        ' Nothing here. MRComObject is called with Nothing in that case, with no test before it,
        ' unlike the book below.
        MRComObject(exlSheet, False)                                                'シート・オブジェクトの解放

        'ワークブック：閉じる
        If exlBOOK IsNot Nothing Then
        ' Close is called with no arguments. DisplayAlerts is set to False only after the sheet
        ' lookup succeeds. If the lookup throws, the book is closed with alerts still in whatever
        ' state the new Excel instance began with.
        exlBOOK.Close()                                                             'ブックを閉じる
        MRComObject(exlBOOK, False)                                                 '「COMオブジェクト」を開放
        End If
        ' Passed on only after the book from this collection is closed. The application object
        ' comes last, after Quit, so the order runs from child to parent: cells, sheet, book,
        ' Workbooks, application.
        MRComObject(exlBOOKS, False)                                                '「COMオブジェクト」を開放

        'アラートを表示する
        exlAPP.DisplayAlerts = True

        'Excelを終了させる
        exlAPP.Quit()                                                               'Excelを閉じる
        ' The application object is the last one handed over, after Quit, matching the
        ' child-to-parent order used above. An exception thrown inside this Finally block, for
        ' example from Close, would stop the remaining steps. Any error from the Try part still
        ' propagates to the caller after these lines run.
        MRComObject(exlAPP, False)                                                  '「COMオブジェクト」を開放
        End Try

    End Sub                                                                         'Excel読込 単一読込終了

End Class
