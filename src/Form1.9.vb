' Maps the ZenkiKouki value and the Gak_nin text to term folder, grade folder and Excel file
' names, throwing ApplicationException for any unrecognised value. The two grade functions check
' the same four labels, so they must change together.
Option Explicit On
Option Strict On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '使用する一覧に利用するため、モジュールレベル変数でセットする

    Private Function GakkiFolderHantei() As String
        ' Only 1 and 2 are accepted; 2 yields "後期", while 0 or 3 throws.
        Select Case ZenkiKouki
            Case 1 : Return "前期"
            Case 2 : Return "後期"
            Case Else
                Throw New System.ApplicationException("学期の設定が異常です。")
        End Select
    End Function


    ''' <summary>
    ''' エクセルファイル名決定関数
    ''' </summary>
    Private Function Exl_FileNameHantei() As String
        If (Gak_nin.Text = "低学年用") Then
            Return "低学年.xls"
        ElseIf (Gak_nin.Text = "3年生用") Then
            Return "3年生.xls"
        ElseIf (Gak_nin.Text = "4年生用") Then
            Return "4年生.xls"
        ElseIf (Gak_nin.Text = "高学年用") Then
            Return "高学年.xls"
        Else
            ' The selection is reset to "低学年用" before throwing, so the control holds a known label
            ' after the error.
            Gak_nin.Text = "低学年用"
            Throw New System.ApplicationException("[学年設定エラー:0005]")
        End If
    End Function


    ''' <summary>
    ''' フォルダ名決定関数
    ''' </summary>
    Private Function Exl_FolderNameHantei() As String
        If (Gak_nin.Text = "低学年用") Then
            Return "低学年"
        ElseIf (Gak_nin.Text = "3年生用") Then
            Return "3年生"
        ElseIf (Gak_nin.Text = "4年生用") Then
            Return "4年生"
        ElseIf (Gak_nin.Text = "高学年用") Then
            Return "高学年"
        Else
            ' Same reset as in Exl_FileNameHantei, keeping both functions consistent.
            Gak_nin.Text = "低学年用"
            Throw New System.ApplicationException("[学年設定エラー:0005]")
        End If
    End Function


End Class
