' Holds the application's shared constants and module-level settings, such as folder, workbook and
' settings-file names, default values and page margins, along with a few helpers that act on them.
' MarginSet applies the margin fields to one worksheet's page setup through Excel interop objects
' the caller already holds. Save_Backup copies a workbook into a Backup subfolder beside it,
' creating that folder first when it is absent. Folde_File_Exists throws when a required folder or
' file under the startup path is missing, while Folde_Exists and File_Exists report the same kind
' of check as 0 or 1 instead.
Imports System.IO
Imports Microsoft.Office.Interop


''' <summary>
''' Members are module-level Friend or Public, so any form reads and may change them directly, for
''' example App_Ver_sub, which RangeSetForm uses as its message-box caption.
''' </summary>
Module Setting

#Region "声"

    '制作年
    Public Const MADE_YEAR As String = "2011年"

    '制作者メールアドレス
    Public Const MADE_EMAIL As String = "author@mail.example"
    Public Const INFO1 As String = "http://author-site.example/"
    Public Const INFO2 As String = "2011/02/27　3.32 Release." & vbCrLf & "バグ修正。"
    Public Const HOMEPAGE As String = "http://author-site.example/"

#End Region

#Region "定数/変数"

    ''' <summary>
    ''' プログラムの名前
    ''' </summary>
    ''' <remarks></remarks>
    Friend App_Ver As String = ("-SeisekiApp- 成績評価アプリケーション")

    ''' <summary>
    ''' プログラムのバージョン
    ''' </summary>
    ''' <remarks></remarks>
    Friend App_Ver_sub As String = ("Ver 3.32.0")

    ''' <summary>
    ''' 制作者
    ''' </summary>
    ''' <remarks></remarks>
    Friend MADE_BY As String = "Hanako Sato"

#End Region

#Region "Excel 関連"

#Region "Excel データセーブ時判定　定数"

    ''' <summary>
    ''' (低学年/高学年/3年生/4年生/Backup)(前期/後期)
    ''' </summary>
    ''' <remarks></remarks>
    Friend Const FOLDE_BACKUP As String = "Backup"
    ''' <summary>
    ''' These names become path segments under the startup folder; Save_Backup joins a term folder
    ''' and a grade folder, and the Backup folder it writes into has the same name as FOLDE_BACKUP.
    ''' </summary>
    Friend Const FOLDE_SETTING As String = "Setting"
    Friend Const FOLDE_ZENKI As String = ("前期")
    Friend Const FOLDE_KOUKI As String = ("後期")
    Friend Const FOLDE_TEIGAKU As String = ("低学年")
    Friend Const FOLDE_TYUGAKU3 As String = ("3年生")
    Friend Const FOLDE_TYUGAKU4 As String = ("4年生")
    Friend Const FOLDE_KOUGAKU As String = ("高学年")

#End Region
    ''' <summary>
    ''' Excel の設定用
    ''' </summary>
    ''' <remarks></remarks>
    Friend Const TEIGAKU As String = ("低学年用")
    Friend Const TYUGAKU3 As String = ("3年生用")
    Friend Const TYUGAKU4 As String = ("4年生用")
    Friend Const KOUGAKU As String = ("高学年用")

    ''' <summary>
    ''' ワークブックの保存名(1~4年生同じ)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FILE_EXL As String = "かがやき.xls"

    ''' <summary>
    ''' ワークブックのバックアップファイル名(1~4年生同じ)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FILE_EXL_BACKUP As String = ("backup.x")

    ''' <summary>
    ''' ワークブックの保存名(低学年)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FILE_EXLTEIGAKU As String = ("低学年.xls")

    ''' <summary>
    ''' ワークブックの保存名(3年生)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FILE_EXLTYUGAKU3 As String = ("3年生.xls")

    ''' <summary>
    ''' ワークブックの保存名(4年生)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FILE_EXLTYUGAKU4 As String = ("4年生.xls")

    ''' <summary>
    ''' ワークブックの保存名(高学年)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FILE_EXLKOUGAKU As String = ("高学年.xls")


    ''' <summary>
    ''' テキストボックスのデフォルト 教科4
    ''' </summary>
    ''' <remarks></remarks>
    Public JYUGYOU4 As Integer = 19

    ''' <summary>
    ''' テキストボックスのデフォルト 教科5
    ''' </summary>
    ''' <remarks></remarks>
    Public JYUGYOU5 As Integer = 18

    ''' <summary>
    ''' テキストボックスのデフォルト 教科6
    ''' </summary>
    ''' <remarks></remarks>
    Public JYUGYOU6 As Integer = 21

    ''' <summary>
    ''' テキストボックスのデフォルト 教科7
    ''' </summary>
    ''' <remarks></remarks>
    Public JYUGYOU7 As Integer = 13

    ''' <summary>
    ''' テキストボックスのデフォルト 教科8
    ''' </summary>
    ''' <remarks></remarks>
    Public JYUGYOU8 As Integer = 3

    ''' <summary>
    ''' テキストボックスのデフォルト 教科9
    ''' </summary>
    ''' <remarks></remarks>
    Public JYUGYOU9 As Integer = 20


    ''' <summary>
    ''' 開いた時の余白設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Margin_L As Integer = 1
    ''' <summary>
    ''' Each margin is in centimetres; MarginSet converts it with CentimetersToPoints, so the
    ''' default 1 becomes about 28.35 points.
    ''' </summary>
    Public Margin_R As Integer = 1
    Public Margin_T As Integer = 1
    Public Margin_B As Integer = 1

#End Region

#Region "プロテクト関連"

    ''' <summary>
    ''' パスワード設定用　数字のパスワード
    ''' </summary>
    ''' <remarks></remarks>
    Friend PassWord As Integer

    ''' <summary>
    ''' パスワード設定用　英字のパスワード
    ''' </summary>
    ''' <remarks></remarks>
    Friend PassWord2 As Integer = 1

    Friend PassCode As Integer = 8
    Friend PassCode2 As String = ("CO,MR,NT,RH")

    Friend Const SETTING_FILE_PASS As String = "LocSet.seia"
    Friend Const SETTING_TXT As String = "CellSetting.seia"

    Friend Const SETTING_FILE As String = "個人設定.seia"

#End Region

    ''' <summary>
    ''' Sets the print margins of the worksheet at index SheetNum in book. The sheet argument is
    ''' reassigned to that worksheet, but because it is passed ByVal the caller's own variable keeps
    ''' what it held before.
    ''' </summary>
    Public Sub MarginSet(ByVal SheetNum As Integer, _
        ByVal app As Excel.Application, _
        ByVal book As Excel.Workbook, _
        ByVal sheet As Excel.Worksheet)
        sheet = CType(book.Worksheets(SheetNum), Excel.Worksheet)
        ' With Zoom set to False, Excel scales the printout by its fit-to-pages settings rather
        ' than by a zoom percentage.
        sheet.PageSetup.Zoom = False

        '余白を狭く設定　単位ポイント
        sheet.PageSetup.TopMargin = app.CentimetersToPoints(Margin_T)
        sheet.PageSetup.BottomMargin = app.CentimetersToPoints(Margin_B)
        sheet.PageSetup.LeftMargin = app.CentimetersToPoints(Margin_L)
        sheet.PageSetup.RightMargin = app.CentimetersToPoints(Margin_R)
        ' A header or footer margin of zero points places the header and footer at the paper's
        ' edge, leaving the whole narrow margin above and below the body free.
        sheet.PageSetup.HeaderMargin = 0
        sheet.PageSetup.FooterMargin = 0
    End Sub


    ''' <summary>
    ''' 使用済みファイルを指定場所にコピーする
    ''' </summary>
    ''' <remarks></remarks>
    Sub Save_Backup(ByVal Gakki_FoldeName As String _
                    , ByVal FOLDE_Name As String _
                    , ByVal EXL_Name As String)
        '\Backup　のフォルダがないか
        If Directory.Exists(Application.StartupPath & "\" & Gakki_FoldeName & "\" & FOLDE_Name & "\Backup") Then
            ' Overwrite is True, so an earlier backup with the same name is replaced, and a
            ' missing source workbook makes File.Copy throw. Example: arguments (前期, 低学年, 低学年.xls)
            ' copy StartupPath\前期\低学年\低学年.xls to StartupPath\前期\低学年\Backup\低学年.xls.
            System.IO.File.Copy(Application.StartupPath & "\" & Gakki_FoldeName & "\" & FOLDE_Name & "\" & EXL_Name _
                                , Application.StartupPath & "\" & Gakki_FoldeName & "\" & FOLDE_Name & "\Backup\" & EXL_Name _
                                , True)
            '\Backupフォルダがない場合
        Else
            '\Backupがあるか
            If Not Directory.Exists(Application.StartupPath & "\" & Gakki_FoldeName & "\" & FOLDE_Name & "\Backup") Then
                ' The Backup folder has to exist before the copy, because File.Copy does not
                ' create the destination directory.
                Directory.CreateDirectory(Application.StartupPath & "\" & Gakki_FoldeName & "\" & FOLDE_Name & "\Backup")
                System.IO.File.Copy(Application.StartupPath & "\" & Gakki_FoldeName & "\" & FOLDE_Name & "\" & EXL_Name _
                                    , Application.StartupPath & "\" & Gakki_FoldeName & "\" & FOLDE_Name & "\Backup\" & EXL_Name _
                                    , True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 必要なフォルダ/ファイルがあるか否か
    ''' </summary>
    ''' <param name="Folder"></param>
    ''' <param name="File"></param>
    ''' <remarks></remarks>
    Sub Folde_File_Exists(ByVal Folder As String, ByVal File As String)

        ' Folder and File are relative to the executable's folder. The first missing item ends the
        ' check with an ApplicationException whose message names it, so callers show or catch that
        ' message.
        If Not Directory.Exists(Application.StartupPath & "\" & Folder) Then
            Throw New ApplicationException("起動に必要なフォルダ[" & Folder & "]が見つかりません。")
        End If
        If Directory.Exists(Application.StartupPath & "\" & Folder) Then
            If Not System.IO.File.Exists(Application.StartupPath & "\" & Folder & "\" & File) Then
                Throw New ApplicationException("起動に必要なファイル[" & File & "]が見つかりません。")
            End If
        Else
            Throw New ApplicationException("起動Error! ファイルが見つかりません。")
        End If
    End Sub

    ''' <summary>
    ''' FOLDE/SETTING があるか確認
    ''' </summary>
    ''' <param name="Folde_Name">FOLDE_Name:フォルダ名</param>
    ''' <returns>フォルダがあったか教えてくれます</returns>
    ''' <remarks></remarks>
    Friend Function Folde_Exists(ByVal Folde_Name As String) As Integer
        ' Returns 1 when StartupPath\Folde_Name is an existing directory and 0 otherwise, as an
        ' Integer rather than a Boolean, so callers compare the result with 0 or 1.
        Dim bool1 As Boolean
        Dim bool2 As Boolean = True

        '(if)Folde_Name のフォルダがあるかどうか
        bool1 = Directory.Exists(Application.StartupPath & "\" & Folde_Name)
        If bool1 = False Then

            Return 0

        ElseIf bool1 = bool2 Then

            Return 1

        End If

    End Function


    ''' <summary>
    ''' ファイルがフォルダの中にあればTrue
    ''' </summary>
    ''' <param name="Folde_Path">フォルダのパス</param>
    ''' <param name="File_Name">ファイル名</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function File_Exists(ByVal Folde_Path As String, ByVal File_Name As String) As Integer
        ' Unlike Folde_Exists, Folde_Path is used as given and not joined to the startup path. A
        ' result of 0 covers both a missing folder and a missing file, so the caller cannot tell
        ' those two cases apart.
        Dim bool_file As Boolean
        Dim bool_cash As Boolean = True

        'フォルダが存在するかチェック
        If Directory.Exists(Folde_Path) Then

            'ファイルの存在確認
            bool_file = File.Exists(Folde_Path & "\" & File_Name)

            If bool_file = False Then
                Return 0
            ElseIf bool_file = bool_cash Then
                Return 1
            End If
        Else
            Return 0
        End If

    End Function

End Module
