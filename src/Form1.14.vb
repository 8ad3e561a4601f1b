' Startup and settings-apply logic of the main grading form, built around the shared Setting
' values and the ZenkiKouki term flag. On load it confirms that the 前期 and 後期 folders exist and
' checks each grade workbook in them; if either folder is missing the form closes. It then loads
' personal settings, version info, month labels, the process password and app options, in that
' order. Personal settings fill Setting.JYUGYOU4–9 and the Txt_SetMan boxes. The Btn_Setting click
' reverses the flow: it copies the term, grade and six values from the form into Setting, backs up
' and writes the grade workbook, and saves the settings file.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Load "

    ''' <summary>
    ''' フォームロード ver3.xxx以降用 Version:2.000
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Folder checks run in their own Try so that a missing term folder ends startup before any
        ' settings file is read or written.
        Try
            ' Folde_Exists signals presence by returning 1; any other value is treated as a
            ' missing folder.
            If 成績評価アプリケーション.Setting.Folde_Exists("前期") = 1 Then
                成績評価アプリケーション.Setting.Folde_File_Exists("前期\低学年", "低学年.xls")
                成績評価アプリケーション.Setting.Folde_File_Exists("前期\3年生", "3年生.xls")
                成績評価アプリケーション.Setting.Folde_File_Exists("前期\4年生", "4年生.xls")
                成績評価アプリケーション.Setting.Folde_File_Exists("前期\高学年", "高学年.xls")
            Else
                ' The thrown message reaches the Catch below, which shows it and closes the form.
                Throw New ApplicationException("「前期」フォルダが見つかりません。")
            End If
            If 成績評価アプリケーション.Setting.Folde_Exists("後期") = 1 Then
                成績評価アプリケーション.Setting.Folde_File_Exists("後期\低学年", "低学年.xls")
                成績評価アプリケーション.Setting.Folde_File_Exists("後期\3年生", "3年生.xls")
                成績評価アプリケーション.Setting.Folde_File_Exists("後期\4年生", "4年生.xls")
                成績評価アプリケーション.Setting.Folde_File_Exists("後期\高学年", "高学年.xls")
            Else
                Throw New ApplicationException("「後期」フォルダが見つかりません。")
            End If
        Catch ex As Exception
            MsgBox("エラーが発生しました。" & vbCrLf & _
                   "アプリケーションを終了します。" & vbCrLf & _
                   "エラー詳細：" & ex.Message, MsgBoxStyle.Critical, 成績評価アプリケーション.Setting.App_Ver)
            ' Exit Sub is needed because Close does not stop the rest of this handler, and the
            ' loading steps below would otherwise still run on a closing form.
            Me.Close()
            Exit Sub
        End Try

        ' The order matters: personal settings set ZenkiKouki before Load_NissuSet reads it, and
        ' Load_InfoSet fills App_Ver, the message-box title. An exception in any step skips every
        ' later step, including the balloon tip.
        Try
            Call KojinSettingYomikomi() 'Setting.iniを読み込みます。
            Call Load_InfoSet()
            Call Load_NissuSet() '月表示追加・値の読み込み
            Call Load_PasswordRead() 'PW読み込みメソッド
            Call Load_AppSetting() '各種設定メソッド

            ' Cell settings are optional; without this file the current cell layout is kept.
            If IO.File.Exists(Application.StartupPath & "\Setting\CellSetting.seia") Then
                Call CellSetting_Loads()
            End If

            ' Reached only when every load step above succeeded.
            NotifyIcon1.BalloonTipText = "起動完了！"
            NotifyIcon1.ShowBalloonTip(50)
        Catch ex As Exception
            MsgBox("Error!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, 成績評価アプリケーション.Setting.App_Ver)
        End Try
    End Sub

    ''' <summary>
    ''' 起動時に情報を設定します。
    ''' </summary>
    Private Sub Load_InfoSet()
        成績評価アプリケーション.Setting.App_Ver = Application.ProductName
        成績評価アプリケーション.Setting.App_Ver_sub = Application.ProductVersion
        成績評価アプリケーション.Setting.MADE_BY = Application.CompanyName
        ' App_Ver comes from the assembly product name and serves as the window title and as the
        ' caption of this form's message boxes.
        Me.Text = 成績評価アプリケーション.Setting.App_Ver
        Lbl_Info_Ver2.Text = "Ver:" & 成績評価アプリケーション.Setting.App_Ver_sub
        Lbl_Info_Ver3.Text = 成績評価アプリケーション.Setting.App_Ver
        Lbl_Info_Seisaku2.Text = 成績評価アプリケーション.Setting.MADE_BY
        Lbl_Info_EMail2.Text = "contact@mail.example"
        Lbl_Info_MADEYEAR.Text = "2011年"
        Lbl_Info_Info1.Text = "http://homepage.example/"
        Lbl_Info_Info2.Text = "2011/02/27　3.32 Release." & vbCrLf & _
                                "バグ修正。"
    End Sub

    ''' <summary>
    ''' 初期設定表示用
    ''' </summary>
    Private Sub Load_NissuSet()
        ' ZenkiKouki 1 means the first half and puts April–September on the six labels; any other
        ' value, including 2, gives October–March. Lb_Man4 always holds the first month of the
        ' half.
        If ZenkiKouki = 1 Then
            Lb_Man4.Text = "4月"
            Lb_Man5.Text = "5月"
            LB_Man6.Text = "6月"
            Lb_Man7.Text = "7月"
            Lb_Man8.Text = "8月"
            Lb_Man9.Text = "9月"
        Else
            Lb_Man4.Text = "10月"
            Lb_Man5.Text = "11月"
            LB_Man6.Text = "12月"
            Lb_Man7.Text = "1月"
            Lb_Man8.Text = "2月"
            Lb_Man9.Text = "3月"
        End If
    End Sub

    ''' <summary>
    ''' Excel画面表示情報追加設定
    ''' </summary>
    Private Sub Load_AppSetting()
        'ExcelVisible
        If My.Settings.ExlAppVisible = True Then
            ' The menu check and Exl_Visible mirror the saved ExlAppVisible setting, so they start
            ' out in agreement.
            ExcelVisibleToolStripMenuItem.Checked = True
            Exl_Visible = True
        Else
            ExcelVisibleToolStripMenuItem.Checked = False
            Exl_Visible = False
        End If

        ' When PassN is False, neither menu item is touched, so both keep their designer state.
        If My.Settings.PassN = True Then
            認証ToolStripMenuItem.Enabled = False
            書出セル番号変更ToolStripMenuItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' 個人設定情報をロードします。
    ''' </summary>
    Private Sub KojinSettingYomikomi()
        ' The outer Catch is empty, so any failure here, including one in GAKUNENSET or
        ' ResetNissuuLbl, is silently ignored and loading moves on.
        Try
            ' The file is read line by line in a fixed order: era year, teacher name, grade,
            ' class, term text, then six values for JYUGYOU4 to JYUGYOU9.
            If File.Exists(Application.StartupPath & "\個人設定.seia") = True Then
                Dim fileRea As New StreamReader(Application.StartupPath & "\個人設定.seia")
                Dim Syo As String 'SyokuId読み込み用
                Dim Gak As String '学年読み込み
                Dim 学年 As Integer = 1
                Dim X As String
                Try
                    ' ReadLine returns Nothing at end of file, and Len(Nothing) is 0, so a
                    ' shortened file takes the same reset path as a blank line.
                    Dim Y As String = fileRea.ReadLine '平成読み込み
                    Txt_Heisei.Text = Y
                    Dim Y1 As String = fileRea.ReadLine '担任名読み込み
                    TxtTannin.Text = Y1
                    Dim Z As String
                    Dim Z2 As String
                    Gak = fileRea.ReadLine
                    ' Any blank or missing required line resets through SettingSyokika and jumps
                    ' to BBB. This skips the term radio update, so ZenkiKouki keeps its prior
                    ' value.
                    If Len(Gak) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        ' The string is converted implicitly. A non-numeric grade throws, and the
                        ' inner Catch resets the settings; 学年 then stays 1.
                        Num_Gakunen.Value = Gak
                        学年 = CInt(Gak)
                    End If
                    Z = fileRea.ReadLine
                    If Len(Z) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        Num_Kumi.Value = Z
                    End If
                    ' Only the term line is kept in X and acted on after all six values have been
                    ' read.
                    Syo = fileRea.ReadLine
                    If Len(Syo) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        X = Syo
                    End If
                    Dim Tt As String = fileRea.ReadLine
                    If Len(Tt) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        成績評価アプリケーション.Setting.JYUGYOU4 = Tt
                    End If
                    Dim Tt1 As String = fileRea.ReadLine
                    If Len(Tt1) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        成績評価アプリケーション.Setting.JYUGYOU5 = Tt1
                    End If

                    Dim Tt2 As String = fileRea.ReadLine
                    If Len(Tt2) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        成績評価アプリケーション.Setting.JYUGYOU6 = Tt2
                    End If
                    Dim Tt3 As String = fileRea.ReadLine
                    If Len(Tt3) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        成績評価アプリケーション.Setting.JYUGYOU7 = Tt3
                    End If
                    Z2 = fileRea.ReadLine
                    If Len(Z2) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        成績評価アプリケーション.Setting.JYUGYOU8 = Z2
                    End If
                    Z = fileRea.ReadLine
                    If Len(Z) = 0 Then
                        Call SettingSyokika()
                        GoTo BBB
                    Else
                        成績評価アプリケーション.Setting.JYUGYOU9 = Z
                    End If

                    ' Term text other than 前期 or 後期 leaves the radio buttons and ZenkiKouki
                    ' unchanged.
                    If X = "前期" Then
                        Rad_Zenki.Checked = True
                        Rad_Kouki.Checked = False
                        ZenkiKouki = 1
                    ElseIf X = "後期" Then
                        Rad_Kouki.Checked = True
                        Rad_Zenki.Checked = False
                        ZenkiKouki = 2
                    End If
' Jump target for every early reset. fileRea.Close below still runs after this label or the inner
' Catch.
BBB:
                Catch ex As Exception
                    Call SettingSyokika()
                End Try
                '学年の設定 Txt_SetMan4へ

                fileRea.Close()

                Dim str As String = ""
                ' Grades 1–2 and 5–6 share a workbook set, while 3 and 4 each have their own. For
                ' example, a saved grade of 4 calls GAKUNENSET("4年生用").
                Select Case 学年
                    Case 1, 2
                        Call GAKUNENSET("低学年用")
                        str = "低学年用"
                    Case 3
                        Call GAKUNENSET("3年生用")
                        str = "3年生用"
                    Case 4
                        Call GAKUNENSET("4年生用")
                        str = "4年生用"
                    Case 5, 6
                        Call GAKUNENSET("高学年用")
                        str = "高学年用"
                    ' An out-of-range grade only warns. GAKUNENSET is not called in this case, so
                    ' no grade profile is applied.
                    Case Else
                        MsgBox("Error!" & vbCrLf & "学年値異常[LoadError:0013]", MsgBoxStyle.Exclamation, "Error!")
                        str = "低学年用"
                End Select

                ' The boxes are filled from Setting after GAKUNENSET has run, so they show
                ' whatever JYUGYOU4–9 hold at that point.
                Txt_SetMan4.Value = 成績評価アプリケーション.Setting.JYUGYOU4
                Txt_SetMan5.Value = 成績評価アプリケーション.Setting.JYUGYOU5
                Txt_SetMan6.Value = 成績評価アプリケーション.Setting.JYUGYOU6
                Txt_SetMan7.Value = 成績評価アプリケーション.Setting.JYUGYOU7
                Txt_SetMan8.Value = 成績評価アプリケーション.Setting.JYUGYOU8
                Txt_SetMan9.Value = 成績評価アプリケーション.Setting.JYUGYOU9

                Call ResetNissuuLbl()
                CheckBox1.Checked = True '読み込み完了マーキング
            Else
                ' With no personal file, the lower-grade profile is the default and the boxes take
                ' the current Setting values.
                Call GAKUNENSET("低学年用")
                Txt_SetMan4.Value = 成績評価アプリケーション.Setting.JYUGYOU4
                Txt_SetMan5.Value = 成績評価アプリケーション.Setting.JYUGYOU5
                Txt_SetMan6.Value = 成績評価アプリケーション.Setting.JYUGYOU6
                Txt_SetMan7.Value = 成績評価アプリケーション.Setting.JYUGYOU7
                Txt_SetMan8.Value = 成績評価アプリケーション.Setting.JYUGYOU8
                Txt_SetMan9.Value = 成績評価アプリケーション.Setting.JYUGYOU9
                Call ResetNissuuLbl()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Draws four bytes from the system cryptographic generator and reduces them modulo the span.
    ''' The result runs from minValue to maxValue minus 1; for example, (10001, 99999) yields 10001
    ''' to 99998.
    ''' </summary>
    Private Shared Function SecureRandomNext(ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
        Dim bytes(3) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Dim value As UInteger = BitConverter.ToUInt32(bytes, 0)
        ' The span must be positive; a span of zero would make the Mod divide by zero.
        Return minValue + CInt(value Mod CUInt(maxValue - minValue))
    End Function

    ''' <summary>
    ''' Keeps two numbers in Setting\LocSet.seia, one per line. They are read back when the file
    ''' exists, and otherwise generated and saved, so later starts reuse the same values.
    ''' </summary>
    Private Sub Load_PasswordRead()
        If 成績評価アプリケーション.Setting.Folde_Exists("Setting") = 1 Then
            Dim R As StreamReader
            ' Folde_Exists takes a name relative to the application folder, while File_Exists is
            ' given the full folder path plus the file name.
            If 成績評価アプリケーション.Setting.File_Exists(Application.StartupPath & "\Setting", "LocSet.seia") = 1 Then
                R = New StreamReader(Application.StartupPath & "\Setting\LocSet.seia")
                成績評価アプリケーション.Setting.PassWord = CInt(R.ReadLine()) 'プロセスパスワード
                成績評価アプリケーション.Setting.PassWord2 = CInt(R.ReadLine()) 'プロセスパスワード2
                R.Close()

                ' PassWord2 selects a two-letter PassCode2. Values outside 1–4 leave PassCode2 as
                ' it was.
                Select Case 成績評価アプリケーション.Setting.PassWord2
                    Case 1
                        成績評価アプリケーション.Setting.PassCode2 = "CO"
                    Case 2
                        成績評価アプリケーション.Setting.PassCode2 = "MR"
                    Case 3
                        成績評価アプリケーション.Setting.PassCode2 = "NT"
                    Case 4
                        成績評価アプリケーション.Setting.PassCode2 = "RH"
                    Case Else

                End Select
            Else
                ' The Setting folder exists but the file does not, so a fresh pair of numbers is
                ' generated and written before the code is mapped.
                Dim W As StreamWriter = New StreamWriter(Application.StartupPath & "\Setting\LocSet.seia")
                成績評価アプリケーション.Setting.PassWord = SecureRandomNext(10001, 99999)
                成績評価アプリケーション.Setting.PassWord2 = SecureRandomNext(1, 4)
                W.WriteLine(成績評価アプリケーション.Setting.PassWord)
                W.WriteLine(成績評価アプリケーション.Setting.PassWord2)
                W.Close()
                Select Case 成績評価アプリケーション.Setting.PassWord2
                    Case 1
                        成績評価アプリケーション.Setting.PassCode2 = "CO"
                    Case 2
                        成績評価アプリケーション.Setting.PassCode2 = "MR"
                    Case 3
                        成績評価アプリケーション.Setting.PassCode2 = "NT"
                    Case 4
                        成績評価アプリケーション.Setting.PassCode2 = "RH"
                    Case Else

                End Select
            End If
        Else
            'SettingFileとか、showフォルダができてね。
            Directory.CreateDirectory(Application.StartupPath & "\Setting")
            ' The folder has just been created, so this branch always writes a new file. It
            ' follows the same generate, save and map steps as the branch above.
            Dim W As StreamWriter = New StreamWriter(Application.StartupPath & "\Setting\LocSet.seia")
            成績評価アプリケーション.Setting.PassWord = SecureRandomNext(10001, 99999)
            成績評価アプリケーション.Setting.PassWord2 = SecureRandomNext(1, 4)
            W.WriteLine(成績評価アプリケーション.Setting.PassWord)
            W.WriteLine(成績評価アプリケーション.Setting.PassWord2)
            W.Close()
            Select Case 成績評価アプリケーション.Setting.PassWord2
                Case 1
                    成績評価アプリケーション.Setting.PassCode2 = "CO"
                Case 2
                    成績評価アプリケーション.Setting.PassCode2 = "MR"
                Case 3
                    成績評価アプリケーション.Setting.PassCode2 = "NT"
                Case 4
                    成績評価アプリケーション.Setting.PassCode2 = "RH"
                Case Else

            End Select
        End If
    End Sub
#End Region

#Region " Click "
    ''' <summary>
    ''' Applies the form's settings: it fixes the term and grade, copies the six values into
    ''' Setting, backs up and rewrites the grade workbook, and then saves the settings file.
    ''' </summary>
    Private Sub Btn_Setting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Setting.Click
        ' The progress window is owned by this form and is closed in Finally on every exit path,
        ' including the early Exit Sub.
        Dim Pform As New ProgressWindow
        Pform.Owner = Me
        Pform.Show()

        Try
            Dim CELL_FILE_PATH, folder As String
            Dim MOTO_FILE As String
            Dim z As String
            Dim GakunenInt As Integer
            Dim PB As ProgressBar

            PB = Pform.ProgressBar1
            Me.Cursor = Cursors.WaitCursor
            Sagyou.Visible = True

            'CheckRadio
            If Rad_Zenki.Checked = True Then
                ZenkiKouki = 1
                Lb_Man4.Text = "4月"
                Lb_Man5.Text = "5月"
                LB_Man6.Text = "6月"
                Lb_Man7.Text = "7月"
                Lb_Man8.Text = "8月"
                Lb_Man9.Text = "9月"
                z = "前期"
            ElseIf Rad_Kouki.Checked = True Then
                ZenkiKouki = 2
                Lb_Man4.Text = "10月"
                Lb_Man5.Text = "11月"
                LB_Man6.Text = "12月"
                Lb_Man7.Text = "1月"
                Lb_Man8.Text = "2月"
                Lb_Man9.Text = "3月"
                z = "後期"
            Else
                ' Neither radio button is checked. ZenkiKouki falls back to 1 and nothing is
                ' written.
                MsgBox("Error!" & vbCrLf & _
                       "前期・後期の設定が異常です。", _
                       MsgBoxStyle.Critical, 成績評価アプリケーション.Setting.App_Ver)
                ZenkiKouki = 1
                Exit Sub
            End If

            '学年の確認メソッド
            Select Case Num_Gakunen.Value
                ' GakunenInt groups the grades for Btn_Setting_ExcelWrite: 1 for grades 1–2, 2 for
                ' grades 3 and 4, and 3 for grades 5–6.
                Case 1, 2
                    GakunenInt = 1
                    Call GAKUNENSET("低学年用")
                Case 3
                    GakunenInt = 2
                    Call GAKUNENSET("3年生用")
                Case 4
                    GakunenInt = 2
                    Call GAKUNENSET("4年生用")
                Case 5, 6
                    GakunenInt = 3
                    Call GAKUNENSET("高学年用")
                Case Else
                    GakunenInt = 0
                    MsgBox("学年の値が異常です。")
                    ' An invalid grade skips the backup and workbook write, but the labels are
                    ' still reset and the settings file is still saved after BBB.
                    GoTo BBB
            End Select

            ' Progress is shown on both the form's bar and the progress window's bar; each Refresh
            ' repaints the bar while this handler keeps the UI thread busy.
            ProgBar1.Value = 5 : ProgBar1.Refresh() : PB.Value = 5 : PB.Refresh() 'BAR5

            成績評価アプリケーション.Setting.JYUGYOU4 = Txt_SetMan4.Value
            成績評価アプリケーション.Setting.JYUGYOU5 = Txt_SetMan5.Value
            成績評価アプリケーション.Setting.JYUGYOU6 = Txt_SetMan6.Value
            成績評価アプリケーション.Setting.JYUGYOU7 = Txt_SetMan7.Value
            成績評価アプリケーション.Setting.JYUGYOU8 = Txt_SetMan8.Value
            成績評価アプリケーション.Setting.JYUGYOU9 = Txt_SetMan9.Value

            ProgBar1.Value = 10 : ProgBar1.Refresh() : PB.Value = 10 : PB.Refresh() 'BAR10

            MOTO_FILE = Exl_FileNameHantei()
            folder = Exl_FolderNameHantei()
            ' The target is StartupPath\term\folder\file, for example StartupPath\前期\<grade
            ' folder>\<workbook>.
            CELL_FILE_PATH = Application.StartupPath & "\" & z & "\" & folder & "\" & MOTO_FILE

            '学年別にバックアップをとる。
            Try
                成績評価アプリケーション.Setting.Save_Backup(z, folder, MOTO_FILE)
                ' The backup runs first. If it throws, the workbook write is skipped and the error
                ' is shown.
                Call Btn_Setting_ExcelWrite(CELL_FILE_PATH, GakunenInt, PB)
            Catch ex As Exception
                ' A write failure is only reported. Execution continues to BBB, so the settings
                ' file is saved and the completion balloon still appears.
                MsgBox("Error! " & CELL_FILE_PATH & "に設定データを書き込むことが出来ません。" & vbCrLf & "詳細：" & ex.Message, MsgBoxStyle.Critical, Nothing)
            End Try
BBB:
            ProgBar1.Value = 100 : ProgBar1.Refresh() : PB.Value = 100 : PB.Refresh() 'BAR100
            ' Resets the day-count labels whether or not the workbook write succeeded.
            Call ResetNissuuLbl()
            'FileWrite
            Call SettingFile_Write()
            NotifyIcon1.BalloonTipText = "設定完了！"
            NotifyIcon1.ShowBalloonTip(50)
        Catch ex As Exception
            NotifyIcon1.BalloonTipText = "エラーが発生しました。" & vbCrLf & ex.Message
            NotifyIcon1.ShowBalloonTip(100)
        Finally
            ' The UI returns to idle here whatever the outcome: the progress window closes, the
            ' working indicator hides, the page-setup box is cleared, and the bar and cursor
            ' reset.
            Pform.Close()
            Sagyou.Visible = False
            ChBox_PageSet.Checked = False
            ProgBar1.Value = 0
            ProgBar1.Refresh()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
