' Opens a workbook in a separate Excel process through COM, hands its first worksheet to
' SeisekiYomikomi_Sheet1 for reading, then closes the workbook and quits Excel. Progress is shown
' both on the form's ProgBar1 and on a ProgressWindow owned by the form, set to fixed percentages
' at each stage. COM references are released innermost first (sheet, book, workbook collection,
' then the application) on both the success and error paths. The Finally block restores the
' cursor, hides Sagyou, zeroes ProgBar1 and closes the progress window whatever happens.
Option Strict Off
Option Explicit On 
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.Runtime.InteropServices.Marshal
Imports System.Environment
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "成績読み込み（Excel使用）"

    ''' <summary>
    ''' When CheckBox1 is unchecked nothing is read, but the progress window still opens briefly and
    ''' is closed in Finally.
    ''' </summary>
    Public Sub SeisekiYomikomi(ByVal N As Integer)
        Dim PrgBr As ProgressBar
        Dim myForm As New ProgressWindow
        myForm.Owner = Me
        myForm.Show()
        PrgBr = myForm.ProgressBar1

        '処理中のカーソルをビジー状態（砂時計やフラスコなど）にする
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Sagyou.Visible = True
        Dim xlApp As Excel.Application = Nothing '---------------------------------------------------Excelアプリケーション起動
        Dim xlbk As Excel.Workbook = Nothing '---------------------------------------------------------ワーク・ブック
        Dim xlbks As Excel.Workbooks = Nothing '-------------------------------------------------------ワークブックの集合（開いているブックの数だけ存在
        Dim xlSht1 As Excel.Worksheet = Nothing '-------------------------------------------------------ワーク・シート
        Try
            If CheckBox1.Checked = True Then
                Dim Exl_FileName As String
                Dim Exl_FolderName As String
                Dim GakkiFolderName As String

                ProgBar1.Value = 5 : ProgBar1.Refresh()
                PrgBr.Value = 5 : PrgBr.Refresh()

                GakkiFolderName = GakkiFolderHantei()
                Exl_FileName = Exl_FileNameHantei()
                Exl_FolderName = Exl_FolderNameHantei()

                xlApp = CreateObject("Excel.Application") 'Excel起動
                xlApp.Visible = Exl_Visible 'Excel非表示（Trueで表示）
                xlbks = xlApp.Workbooks()
                ' The path joins the startup folder, the term folder, the Excel folder and the
                ' file name returned by the three Hantei helpers, separated by backslashes.
                xlbk = xlbks.Open(Application.StartupPath & "\" & GakkiFolderName & "\" & Exl_FolderName & "\" & Exl_FileName) ' ブックを開く
                xlSht1 = xlbk.Worksheets(1) 'Sheet1を開く

                ProgBar1.Value = 20 : ProgBar1.Refresh()
                ' N and the progress window's bar are passed through unchanged to the sheet
                ' reader.
                SeisekiYomikomi_Sheet1(xlApp, xlbk, xlSht1, PrgBr, N)

                ProgBar1.Value = 90 : ProgBar1.Refresh()
                PrgBr.Value = 90 : PrgBr.Refresh()

                ' Alerts are off while the book closes, so Close raises no save prompt, and they
                ' are switched back on before Quit.
                xlApp.DisplayAlerts = False 'Excelの上書き確認ダイアログを表示しない
                xlbk.Close()
                'ワークシートのコムオブジェクトを解放
                MRComObject(xlSht1, False)
                'ワークブックのコムオブジェクトを解放
                MRComObject(xlbk, False)
                'ワークブックの集合のコムオブジェクトを解放
                MRComObject(xlbks, False)
                xlApp.DisplayAlerts = True 'Excelの上書き確認ダイアログを表示

                'アプリケーションのコムオブジェクトを解放
                xlApp.Quit()
                MRComObject(xlApp, False)

                ProgBar1.Value = 100 : ProgBar1.Refresh()
                PrgBr.Value = 100 : PrgBr.Refresh()

                NotifyIcon1.BalloonTipText = "読み込み完了！"
                NotifyIcon1.ShowBalloonTip(50)

            End If
        Catch ex As Exception
            ' A failed open or read still ends the hidden Excel: alerts off, so Quit closes the
            ' book without asking.
            If xlApp IsNot Nothing Then
                xlApp.DisplayAlerts = False
                MRComObject(xlSht1, False)
                MRComObject(xlbk, False)
                MRComObject(xlbks, False)
                xlApp.Quit()
                MRComObject(xlApp, False)
            End If
            MsgBox("エラー！" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Error!")
        Finally
            Sagyou.Visible = False
            ProgBar1.Value = 0
            ProgBar1.Refresh()
            '処理中のカーソルをポインタ（矢印）にする
            Me.Cursor = System.Windows.Forms.Cursors.Default
            ' Closing here rather than inside Try means the progress window also goes away after
            ' an error message.
            myForm.Close()
        End Try
    End Sub
#End Region

End Class
