' Writes text from the form's text boxes into fixed cells of an Excel workbook, shows a print
' preview of one worksheet, then closes the workbook and quits Excel. MRComObject releases each
' COM reference the preview method obtains: each range right after writing to it, then the sheet,
' workbook, Workbooks collection and application. The workbook path comes from the startup folder
' plus three helper results, and the sheet index comes from NumericUpDown1. Any exception raised
' along the way is shown to the user in a message box.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Comオブジェクトを開放する
    Public Shared Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional force As Boolean = False)
        ' A Nothing argument returns at once, so a second call on a variable already cleared by an
        ' earlier call does nothing.
        If objCom Is Nothing Then
            Exit Sub
        End If
        Try
            ' Objects that are not COM wrappers are not released, but the Finally block still
            ' clears the variable.
            If Marshal.IsComObject(objCom) Then
                If force Then
                    ' With force, FinalReleaseComObject drops the wrapper's reference count to
                    ' zero; otherwise ReleaseComObject lowers it by one. The returned count is not
                    ' used.
                    Dim i As Integer = Marshal.FinalReleaseComObject(objCom)
                Else
                    Dim i As Integer = Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            ' Because the parameter is ByRef, this clears the caller's own variable, even if the
            ' release call throws.
            objCom = Nothing
        End Try

    End Sub

    'エクセルプレビューメソッド
    Private Sub ExcelPreview()
        Try

            ' Only OK continues; Cancel skips all Excel work.
            If MsgBox("Excelを開きます。" & vbCrLf & "閉じるときに「保存しますか？」と聞かれることがありますが、" & vbCrLf & "保存しないで閉じてください。", MsgBoxStyle.OkCancel, Setting.App_Ver) = MsgBoxResult.Ok Then
                'ExcelのApplication定義
                Dim ExlApp As Excel.Application
                Dim ExlBook As Excel.Workbook

                Dim FileName As String
                Dim FolderName As String
                Dim GakkiName As String

                Dim SyutubatsuPageInt As Integer

                Dim ExlApp_Book_Sheets As Excel.Workbooks
                Dim ExlBook_Sheets As Excel.Worksheet
                Dim ExlBook_Sheets_Range As Excel.Range

                GakkiName = GakkiFolderHantei()
                FileName = Exl_FileNameHantei()
                FolderName = Exl_FolderNameHantei()

                ' Excel worksheet indexes start at 1, so a NumericUpDown1 value of 1 gives 3 and
                ' selects the third worksheet.
                SyutubatsuPageInt = CInt(NumericUpDown1.Value) + 2

                ' Excel is made visible so the user can see the print preview window.
                ExlApp = CType(CreateObject("Excel.Application"), Excel.Application)
                ExlApp.Visible = True
                ExlApp_Book_Sheets = ExlApp.Workbooks
                ' The path has the form StartupPath\GakkiName\FolderName\FileName, built from the
                ' three helper results above.
                ExlBook = ExlApp_Book_Sheets.Open(System.Windows.Forms.Application.StartupPath & "\" & GakkiName & "\" & FolderName & "\" & FileName)
                ExlBook_Sheets = CType(ExlBook.Worksheets(SyutubatsuPageInt), Excel.Worksheet)


                ' The text of Gak_nin picks which set of cell addresses is filled. The 3年生用 and
                ' 4年生用 branches write to the same Chug addresses. Any other text writes nothing,
                ' but the preview is still shown.
                If Gak_nin.Text = "低学年用" Then
                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Teig_KouShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_KouSyo.Text

                    ' Each Range is released before the variable is reassigned, so the previous
                    ' COM reference is not left open.
                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Teig_TokuShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_TokuSyo.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Teig_GakuShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_KakuKyoSyo.Text

                    MRComObject(ExlBook_Sheets_Range)
                ElseIf Gak_nin.Text = "3年生用" Then

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Chug_KouShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_KouSyo.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Chug_TokuShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_TokuSyo.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Chug_SougouShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_Sougou.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Chug_GakuShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_KakuKyoSyo.Text

                    MRComObject(ExlBook_Sheets_Range)
                ElseIf Gak_nin.Text = "4年生用" Then


                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Chug_KouShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_KouSyo.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Chug_TokuShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_TokuSyo.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Chug_SougouShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_Sougou.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Chug_GakuShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_KakuKyoSyo.Text

                    MRComObject(ExlBook_Sheets_Range)
                ElseIf Gak_nin.Text = "高学年用" Then

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Koug_KouShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_KouSyo.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Koug_TokuShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_TokuSyo.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Koug_SougouShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_Sougou.Text

                    MRComObject(ExlBook_Sheets_Range)

                    ExlBook_Sheets_Range = ExlBook_Sheets.Range(ExcelCellsPathModule.Koug_GakuShoken_Range)
                    ExlBook_Sheets_Range.Value = TxtBox_KakuKyoSyo.Text

                    MRComObject(ExlBook_Sheets_Range)
                End If

                ' Turning alerts off stops Excel from asking whether to save when the edited
                ' workbook is closed below.
                ExlApp.DisplayAlerts = False

                ' Close and Quit run only after this call returns.
                ExlBook_Sheets.PrintPreview()

                MRComObject(ExlBook_Sheets)

                ExlBook.Close()

                MRComObject(ExlBook)

                MRComObject(ExlApp_Book_Sheets)

                ' Alerts are turned back on before Quit.
                ExlApp.DisplayAlerts = True
                ExlApp.Quit()

                ' The application object is released last, after the sheet, workbook and Workbooks
                ' references it owns.
                MRComObject(ExlApp)
            End If
        Catch ex As Exception
            ' The exception message is shown after a fixed error heading.
            MsgBox("エラー！" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Error!")
        Finally
        End Try

    End Sub
End Class
