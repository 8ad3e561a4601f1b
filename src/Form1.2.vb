' Holds one form's state: a term flag, folder paths for the two terms, and text values for April
' through September for four kinds of count; it builds its designer controls on construction and
' releases them on disposal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Private ZenkiKouki As Integer = 1 '前期後期
    Private Exl_Visible As Boolean = False

    ''' <summary>
    ''' Both folder paths are built once, when the form is created, from the program's startup
    ''' folder, and they end in a backslash so a file name can be appended directly.
    ''' </summary>
    Private Path_Folde_Zenki As String = Application.StartupPath & "\前期\"
    Private Path_Folde_Kouki As String = Application.StartupPath & "\後期\"

    '授業回数
    Private Jyu4Gatsu As String = ""
    ''' <summary>
    ''' Each month value starts as an empty string rather than Nothing.
    ''' </summary>
    Private Jyu5Gatsu As String = ""
    Private Jyu6Gatsu As String = ""
    Private Jyu7Gatsu As String = ""
    Private Jyu8Gatsu As String = ""
    Private Jyu9Gatsu As String = ""

    '集計結果
    Private Syutei4 As String = ""
    Private Syutei5 As String = ""
    Private Syutei6 As String = ""
    Private Syutei7 As String = ""
    Private Syutei8 As String = ""
    Private Syutei9 As String = ""

    '欠席回数
    Private Kes4Gatsu As String = ""
    Private Kes5Gatsu As String = ""
    Private Kes6Gatsu As String = ""
    Private Kes7Gatsu As String = ""
    Private Kes8Gatsu As String = ""
    Private Kes9Gatsu As String = ""

    '出席回数
    Private Syuseki4 As String = ""
    Private Syuseki5 As String = ""
    Private Syuseki6 As String = ""
    Private Syuseki7 As String = ""
    Private Syuseki8 As String = ""
    Private Syuseki9 As String = ""

    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, managed components are left untouched; components is
            ' Nothing if the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
