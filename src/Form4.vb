''' <summary>
''' A dialog for editing four observation texts. Each text box has a label that shows its current
''' length and a limit chosen from the owner Form1's Gak_nin text. Load and every TextChanged event
''' call ValidatingSyoken with a field number from 1 to 4, and that call refreshes only the matching
''' label. The OK button copies all four texts back to the same-named text boxes on Form1 and then
''' closes the dialog. The form expects its Owner to be that Form1 before it loads.
''' </summary>
Public Class Form4
    'プロシージャ定数
    Private Const TEIGAKU = "低学年用"
    Private Const TYUGAKU3 = "3年生用"
    Private Const TYUGAKU4 = "4年生用"
    Private Const KOUGAKU = "高学年用"

    ''' <summary>
    ''' Field numbers are 1 for KouSyo, 2 for KakuKyoSyo, 3 for TokuSyo and 4 for Sougou. Each
    ''' handler passes the number of its own box.
    ''' </summary>
    Private Sub TxtBox_Sougou_TextChanged(sender As Object, e As EventArgs) Handles TxtBox_Sougou.TextChanged
        ValidatingSyoken(4)
    End Sub

    Private Sub TxtBox_KouSyo_TextChanged(sender As Object, e As EventArgs) Handles TxtBox_KouSyo.TextChanged
        ValidatingSyoken(1)
    End Sub

    Private Sub TxtBox_TokuSyo_TextChanged(sender As Object, e As EventArgs) Handles TxtBox_TokuSyo.TextChanged
        ValidatingSyoken(3)
    End Sub

    Private Sub TxtBox_KakuKyoSyo_TextChanged(sender As Object, e As EventArgs) Handles TxtBox_KakuKyoSyo.TextChanged
        ValidatingSyoken(2)
    End Sub

    ''' <summary>
    ''' Only this button writes the texts back. Closing the dialog any other way leaves Form1's
    ''' boxes as they were.
    ''' </summary>
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        Dim frm As Form1 = Me.Owner
        frm.TxtBox_KouSyo.Text = Me.TxtBox_KouSyo.Text          '行動のようす-所見 テキストボックスの値を継承する          
        frm.TxtBox_KakuKyoSyo.Text = Me.TxtBox_KakuKyoSyo.Text  '各教科学習のようす-所見 テキストボックスの値を継承する
        frm.TxtBox_TokuSyo.Text = Me.TxtBox_TokuSyo.Text        '特別活動のようす事実及び所見 テキストボックスの値を継承する
        frm.TxtBox_Sougou.Text = Me.TxtBox_Sougou.Text          '総合的な学習の時間のようす テキストボックスの値を継承する
        Me.Close()
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim frm As Form1 = Me.Owner
        ' All four labels are filled at load, so counts and limits appear before the user types.
        ValidatingSyoken(1)
        ValidatingSyoken(2)
        ValidatingSyoken(3)
        ValidatingSyoken(4)

    End Sub
    'プロシージャ定義
    Private Sub ValidatingSyoken(ByVal R As Integer)
        ' The owner's grade text is read again on every call, so a grade change on Form1 shows up
        ' at the next keystroke or at the next load.
        Dim frm As Form1 = Me.Owner
        Dim lengthb As Integer  '入力バイト長つまり文字数
        Dim dividedLen As Integer
        Dim resultLen As Decimal
        Select Case R
            Case 1
                Try
                    dividedLen = Len(TxtBox_KouSyo.Text)
                    ' Shift_JIS gives one byte to each half-width character and two to each
                    ' full-width one. The byte count therefore measures the text in half-width
                    ' units.
                    lengthb = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(TxtBox_KouSyo.Text)
                    ' Halving the byte count gives a length in full-width characters, which
                    ' matches the limit text. For example, "あい" is 4 bytes and gives 2, while "あa"
                    ' is 3 bytes and gives 1.5.
                    resultLen = lengthb / 2
                    ' There is no Case Else here. If the grade text matches none of the four
                    ' constants, the label keeps its previous text.
                    Select Case frm.Gak_nin.Text
                        Case TEIGAKU
                            Me.KoudouMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角140字/10行入力可能です。"
                        Case TYUGAKU3
                            Me.KoudouMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角126字/9行入力可能です。"
                        Case TYUGAKU4
                            Me.KoudouMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角126字/9行入力可能です。"
                        Case KOUGAKU
                            Me.KoudouMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角126字/9行入力可能です。"
                    End Select
                Catch ex As Exception
                    ' Errors such as a missing Owner or an unavailable Shift_JIS encoding are
                    ' shown in a message box. When that happens, the label is not updated.
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
                End Try

            Case 2
                Try
                    dividedLen = Len(TxtBox_KakuKyoSyo.Text)
                    lengthb = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(TxtBox_KakuKyoSyo.Text)
                    resultLen = lengthb / 2
                    ' For this field, lower and upper grades share the 224-character limit, while
                    ' grades 3 and 4 get 196.
                    Select Case frm.Gak_nin.Text
                        Case TEIGAKU
                            Me.KyoukaMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角224字/16行入力可能です。"
                        Case TYUGAKU3
                            Me.KyoukaMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角196字/14行入力可能です。"
                        Case TYUGAKU4
                            Me.KyoukaMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角196字/14行入力可能です。"
                        Case KOUGAKU
                            Me.KyoukaMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角224字/16行入力可能です。"
                    End Select
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
                End Try

            Case 3
                Try
                    dividedLen = Len(TxtBox_TokuSyo.Text)
                    lengthb = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(TxtBox_TokuSyo.Text)
                    resultLen = lengthb / 2
                    ' Lower grades get 140 characters here, and every other grade gets 112.
                    Select Case frm.Gak_nin.Text
                        Case TEIGAKU
                            Me.TokubetsuMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角140字/10行入力可能です。"
                        Case TYUGAKU3
                            Me.TokubetsuMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角112字/8行入力可能です。"
                        Case TYUGAKU4
                            Me.TokubetsuMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角112字/8行入力可能です。"
                        Case KOUGAKU
                            Me.TokubetsuMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角112字/8行入力可能です。"
                    End Select
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
                End Try

            Case 4
                Try
                    dividedLen = Len(TxtBox_Sougou.Text)
                    lengthb = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(TxtBox_Sougou.Text)
                    resultLen = lengthb / 2
                    ' The lower-grade constant has no branch in this field, so that grade falls
                    ' through to Case Else.
                    Select Case frm.Gak_nin.Text
                        Case TYUGAKU3
                            Me.SougouMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角98字/7行入力可能です。"
                        Case TYUGAKU4
                            Me.SougouMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角98字/7行入力可能です。"
                        Case KOUGAKU
                            Me.SougouMoji.Text = "入力文字数は" & resultLen & "文字です。" & vbNewLine &
                                                 "最大全角112字/8行入力可能です。"
                        Case Else
                            ' This text shows no count at all, unlike every other branch.
                            Me.SougouMoji.Text = "文字数は　です。"
                    End Select
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error!")
                End Try
        End Select
    End Sub
End Class
