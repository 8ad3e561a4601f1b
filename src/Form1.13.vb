' Keeps the day-count labels of six columns (suffixes 4 to 9) in step, and clears the form between
' records. A click on a Lb_JyuMan, Lb_SyuteiMan or Lb_KesMan label first steps its own number with
' SYUSSEKI. It then builds a name-to-control table with CreateControlCollection and writes
' Lb_SyuMan = Lb_JyuMan − (Lb_KesMan + Lb_SyuteiMan) for the same suffix, so the four labels of a
' column are linked only through their names. Syokika and ResetNissuuLbl put every column back to
' a consistent start. Syokika also resets the LblSei_ labels to "B", the value Koku_ABC cycles
' from, and clears check boxes and text boxes. Changing NumericUpDown1 runs Syokika before
' SeisekiYomikomi, and Btn_AllClear runs it after a Yes answer.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Koku_ABC"
    ''' <summary>
    ''' Rotates the text B → A → C → B, and any other text becomes "B", so a control enters the
    ''' cycle at the same value Syokika gives the LblSei_ labels. The sender is late bound, so any
    ''' object with a Text property works; one without such a property raises an error that is shown
    ''' in the message box rather than thrown.
    ''' </summary>
    Sub Koku_ABC(ByVal sender As Object)
        Try

            If sender.Text = "B" Then

                sender.Text = "A"

            ElseIf sender.Text = "A" Then

                sender.Text = "C"

            ElseIf sender.Text = "C" Then

                sender.Text = "B"

            Else
                sender.text = "B"
            End If
        Catch ex As Exception
            MsgBox("Error!" _
                   & vbCrLf _
                   & "ABCの変換が出来ません。" _
                   & vbCrLf _
                   & ex.Message _
                   , MsgBoxStyle.Exclamation, "Error!")
        End Try
    End Sub
#End Region

#Region "Lb_Lb_JyuMan4_J10_クリック"
    ''' <summary>
    ''' Handles clicks on the six Lb_JyuMan labels: SYUSSEKI steps the clicked count, then the
    ''' column's attendance label is recomputed from the new value. Example: Lb_JyuMan6 at 20,
    ''' left-clicked, becomes 21; with Lb_KesMan6 = 2 and Lb_SyuteiMan6 = 1, Lb_SyuMan6 becomes 21 −
    ''' (2 + 1) = 18.
    ''' </summary>
    Private Sub Lb_JyuMan4_MouseClick(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lb_JyuMan4.MouseClick, Lb_JyuMan5.MouseClick, Lb_JyuMan6.MouseClick, Lb_JyuMan7.MouseClick, Lb_JyuMan8.MouseClick, Lb_JyuMan9.MouseClick
        '↓単独処理↓
        SYUSSEKI(Sender, e)

        '↓Label名変換処理↓
        Dim LabelName As String
        LabelName = Sender.Name
        ' Removing the 9 characters of "Lb_JyuMan" leaves the column suffix, e.g. "Lb_JyuMan7"
        ' gives "7", and that suffix picks the matching labels below.
        LabelName = LabelName.Remove(0, 9)

        ' The whole control tree is walked again on every click. A name missing from the table
        ' gives Nothing, and reading its Text then throws into the Catch below.
        Dim controlCollection As Hashtable = CreateControlCollection(Me)
        Dim Table_KESSEKINISU, Table_SYUSSEKINISU, Table_SYUTEINISU As String
        Try

            ' If SYUSSEKI could not parse the clicked text, it has already shown its own message;
            ' CInt fails again here, so the user sees a second message and Lb_SyuMan keeps its old
            ' value.
            Table_SYUSSEKINISU = "Lb_SyuMan" & LabelName
            Table_KESSEKINISU = "Lb_KesMan" & LabelName
            Table_SYUTEINISU = "Lb_SyuteiMan" & LabelName


            '↓計算処理↓

            controlCollection(Table_SYUSSEKINISU).Text = CStr(CInt(Sender.Text) - (CInt(controlCollection(Table_KESSEKINISU).Text) + CInt(controlCollection(Table_SYUTEINISU).Text)))
            controlCollection(Table_SYUSSEKINISU).Refresh()
        Catch ex As Exception
            MsgBox("Error!" _
                   & vbCrLf _
                   & "詳細：" _
                   & ex.Message _
                   , MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub
#End Region

#Region "Lb_Lb_JyuMan4_J10_ダブルクリック"
    ''' <summary>
    ''' A fast second click raises MouseDoubleClick instead of MouseClick, so this copy of the click
    ''' handler makes that click count too, with the same stepping and recomputation.
    ''' </summary>
    Private Sub Lb_JyuMan4_MouseDoubleClick(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lb_JyuMan4.MouseDoubleClick, Lb_JyuMan5.MouseDoubleClick, Lb_JyuMan6.MouseDoubleClick, Lb_JyuMan7.MouseDoubleClick, Lb_JyuMan8.MouseDoubleClick, Lb_JyuMan9.MouseDoubleClick
        '↓単独処理↓
        SYUSSEKI(Sender, e)


        '↓Label名変換処理↓
        Dim LabelName As String
        LabelName = Sender.Name
        LabelName = LabelName.Remove(0, 9)

        Dim controlCollection As Hashtable = CreateControlCollection(Me)
        Dim Table_KESSEKINISU, Table_SYUSSEKINISU, Table_SYUTEINISU As String
        Try
            Table_SYUSSEKINISU = "Lb_SyuMan" & LabelName
            Table_KESSEKINISU = "Lb_KesMan" & LabelName
            Table_SYUTEINISU = "Lb_SyuteiMan" & LabelName


            '↓計算処理↓

            controlCollection(Table_SYUSSEKINISU).Text = CStr(CInt(Sender.Text) - (CInt(controlCollection(Table_KESSEKINISU).Text) + CInt(controlCollection(Table_SYUTEINISU).Text)))
            controlCollection(Table_SYUSSEKINISU).Refresh()
        Catch ex As Exception
            MsgBox("Error!" _
                   & vbCrLf _
                   & "詳細：" _
                   & ex.Message _
                   , MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub
#End Region

#Region "Lb_SyuteiMan"
    ''' <summary>
    ''' Steps a label's integer text by one within 0 to 31: the left button adds, the right
    ''' subtracts, and other buttons do nothing. At 31 only a decrease is allowed and at 0 only an
    ''' increase, so 30 left-clicked gives 31 and a further left click leaves 31. Any other number,
    ''' e.g. −1 or 40, is replaced by "1" after a message. Text that CInt cannot convert is reported
    ''' here and not passed to the caller.
    ''' </summary>
    Sub SYUSSEKI(ByVal Sender As Label, ByVal e As System.Windows.Forms.MouseEventArgs)
        '↓日数の増減↓
        Dim SYUccess As Integer
        Try
            SYUccess = CInt(Sender.Text)
            If SYUccess > 0 And SYUccess < 31 Then

                Select Case e.Button
                    Case MouseButtons.Left
                        Sender.Text = CStr(SYUccess + 1)

                    Case MouseButtons.Right
                        Sender.Text = CStr(SYUccess - 1)

                End Select
            ElseIf SYUccess = 31 Then
                Select Case e.Button
                    Case MouseButtons.Left

                    Case MouseButtons.Right
                        Sender.Text = CStr(SYUccess - 1)
                End Select
            ElseIf SYUccess = 0 Then
                Select Case e.Button
                    Case MouseButtons.Left
                        Sender.Text = CStr(SYUccess + 1)


                    Case MouseButtons.Right

                End Select
            Else
                MsgBox("Error!" _
                           & vbCrLf _
                           & "値が異常です。" _
                           & vbCrLf _
                           & "値を初期化します。", MsgBoxStyle.Critical, Nothing)

                Sender.Text = "1"
            End If
        Catch ex As Exception
            MsgBox("Error!" _
                    & vbCrLf _
                    & "日数の増減が出来ません。", MsgBoxStyle.Critical, Nothing)

        End Try
    End Sub
#End Region


#Region "Lb_SyuteiMan"
    ''' <summary>
    ''' Same flow for the Lb_SyuteiMan labels, but here the clicked value is subtracted, so raising
    ''' it lowers Lb_SyuMan. Example: with Lb_JyuMan4 = 20 and Lb_KesMan4 = 2, left-clicking
    ''' Lb_SyuteiMan4 from 1 to 2 gives Lb_SyuMan4 = 20 − (2 + 2) = 16.
    ''' </summary>
    Private Sub Lb_SyuteiMan_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Lb_SyuteiMan4.MouseClick, _
        Lb_SyuteiMan5.MouseClick, _
        Lb_SyuteiMan6.MouseClick, _
        Lb_SyuteiMan7.MouseClick, _
        Lb_SyuteiMan8.MouseClick, _
        Lb_SyuteiMan9.MouseClick

        '↓単独処理↓
        SYUSSEKI(sender, e)



        '↓Label名変換処理↓
        Dim LabelName As String
        LabelName = sender.Name
        ' 12 is the length of "Lb_SyuteiMan", so "Lb_SyuteiMan9" leaves "9".
        LabelName = LabelName.Remove(0, 12)

        Dim controlCollection As Hashtable = CreateControlCollection(Me)
        Dim Table_KESSEKINISU, Table_SYUSSEKINISU, Table_SYUTEINISU As String
        Try
            Table_SYUSSEKINISU = "Lb_SyuMan" & LabelName
            Table_KESSEKINISU = "Lb_KesMan" & LabelName
            ' In this handler Table_SYUTEINISU holds the Lb_JyuMan name, and the clicked label
            ' itself supplies the Lb_SyuteiMan term of the formula.
            Table_SYUTEINISU = "Lb_JyuMan" & LabelName


            '↓計算処理↓

            controlCollection(Table_SYUSSEKINISU).Text = CStr(CInt(controlCollection(Table_SYUTEINISU).Text) - (CInt(controlCollection(Table_KESSEKINISU).Text) + CInt(sender.Text)))
            controlCollection(Table_SYUSSEKINISU).Refresh()
        Catch ex As Exception
            MsgBox("Error!" _
                   & vbCrLf _
                   & "詳細：" _
                   & ex.Message _
                   , MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub
#End Region

#Region "Lb_SyuteiMan"
    ''' <summary>
    ''' Double-click counterpart of the handler above, with the same suffix stripping and formula.
    ''' </summary>
    Private Sub Lb_SyuteiMan_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Lb_SyuteiMan4.MouseDoubleClick, _
        Lb_SyuteiMan5.MouseDoubleClick, _
        Lb_SyuteiMan6.MouseDoubleClick, _
        Lb_SyuteiMan7.MouseDoubleClick, _
        Lb_SyuteiMan8.MouseDoubleClick, _
        Lb_SyuteiMan9.MouseDoubleClick

        '↓単独処理↓
        SYUSSEKI(sender, e)



        '↓Label名変換処理↓
        Dim LabelName As String
        LabelName = sender.Name
        LabelName = LabelName.Remove(0, 12)

        Dim controlCollection As Hashtable = CreateControlCollection(Me)
        Dim Table_KESSEKINISU, Table_SYUSSEKINISU, Table_SYUTEINISU As String
        Try
            Table_SYUSSEKINISU = "Lb_SyuMan" & LabelName
            Table_KESSEKINISU = "Lb_KesMan" & LabelName
            Table_SYUTEINISU = "Lb_JyuMan" & LabelName


            '↓計算処理↓

            controlCollection(Table_SYUSSEKINISU).Text = CStr(CInt(controlCollection(Table_SYUTEINISU).Text) - (CInt(controlCollection(Table_KESSEKINISU).Text) + CInt(sender.Text)))
            controlCollection(Table_SYUSSEKINISU).Refresh()
        Catch ex As Exception
            MsgBox("Error!" _
                   & vbCrLf _
                   & "詳細：" _
                   & ex.Message _
                   , MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub
#End Region

#Region "Lb_KesMan4"
    ''' <summary>
    ''' Handles clicks on the Lb_KesMan labels, whose count is subtracted together with
    ''' Lb_SyuteiMan. Example: with Lb_JyuMan5 = 18 and Lb_SyuteiMan5 = 0, right-clicking Lb_KesMan5
    ''' from 3 to 2 gives Lb_SyuMan5 = 18 − (2 + 0) = 16.
    ''' </summary>
    Private Sub Lb_KesMan4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Lb_KesMan4.MouseClick, _
    Lb_KesMan5.MouseClick, _
    Lb_KesMan6.MouseClick, _
    Lb_KesMan7.MouseClick, _
    Lb_KesMan8.MouseClick, _
    Lb_KesMan9.MouseClick


        '↓単独処理↓
        SYUSSEKI(sender, e)


        '↓Label名変換処理↓
        Dim LabelName As String
        LabelName = sender.Name
        ' "Lb_KesMan" is also 9 characters long, so the suffix is cut as for Lb_JyuMan.
        LabelName = LabelName.Remove(0, 9)

        Dim controlCollection As Hashtable = CreateControlCollection(Me)
        Dim Table_KESSEKINISU, Table_SYUSSEKINISU, Table_SYUTEINISU As String
        Try
            Table_SYUSSEKINISU = "Lb_SyuMan" & LabelName
            ' Here Table_KESSEKINISU names the Lb_SyuteiMan label and Table_SYUTEINISU the
            ' Lb_JyuMan label, while the clicked label gives the Lb_KesMan term.
            Table_KESSEKINISU = "Lb_SyuteiMan" & LabelName
            Table_SYUTEINISU = "Lb_JyuMan" & LabelName


            '↓計算処理↓

            controlCollection(Table_SYUSSEKINISU).Text = CStr(CInt(controlCollection(Table_SYUTEINISU).Text) - (CInt(sender.Text) + CInt(controlCollection(Table_KESSEKINISU).Text)))
            controlCollection(Table_SYUSSEKINISU).Refresh()
        Catch ex As Exception
            MsgBox("Error!" _
                   & vbCrLf _
                   & "詳細：" _
                   & ex.Message _
                   , MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub
#End Region

#Region "Lb_KesMan4"
    ''' <summary>
    ''' Double-click counterpart of the Lb_KesMan click handler, with the same suffix stripping and
    ''' formula.
    ''' </summary>
    Private Sub Lb_KesMan_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
                                              Lb_KesMan4.MouseDoubleClick, _
                                              Lb_KesMan5.MouseDoubleClick, _
                                              Lb_KesMan6.MouseDoubleClick, _
                                              Lb_KesMan7.MouseDoubleClick, _
                                              Lb_KesMan8.MouseDoubleClick, _
                                              Lb_KesMan9.MouseDoubleClick

        '↓単独処理↓
        SYUSSEKI(sender, e)


        '↓Label名変換処理↓
        Dim LabelName As String
        LabelName = sender.Name
        LabelName = LabelName.Remove(0, 9)

        Dim controlCollection As Hashtable = CreateControlCollection(Me)
        Dim Table_KESSEKINISU, Table_SYUSSEKINISU, Table_SYUTEINISU As String
        Try
            Table_SYUSSEKINISU = "Lb_SyuMan" & LabelName
            Table_KESSEKINISU = "Lb_SyuteiMan" & LabelName
            Table_SYUTEINISU = "Lb_JyuMan" & LabelName


            '↓計算処理↓

            controlCollection(Table_SYUSSEKINISU).Text = CStr(CInt(controlCollection(Table_SYUTEINISU).Text) - (CInt(sender.Text) + CInt(controlCollection(Table_KESSEKINISU).Text)))
            controlCollection(Table_SYUSSEKINISU).Refresh()
        Catch ex As Exception
            MsgBox("Error!" _
                   & vbCrLf _
                   & "詳細：" _
                   & ex.Message _
                   , MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub
#End Region

#Region "Lb_Lb_JyuMan4_J10_クリック"
    ''' <summary>
    ''' Lb_SyuMan labels are only stepped, with no recomputation, so a value set by hand stays until
    ''' a click on another label of that column, or a reset, overwrites it. A computed value outside
    ''' 0 to 31, e.g. −1 when Lb_KesMan exceeds Lb_JyuMan, is turned into "1" by SYUSSEKI on the
    ''' next click.
    ''' </summary>
    Private Sub Lb_SyuMan4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Lb_SyuMan4.MouseClick, _
        Lb_SyuMan5.MouseClick, _
        Lb_SyuMan6.MouseClick, _
        Lb_SyuMan7.MouseClick, _
        Lb_SyuMan8.MouseClick, _
        Lb_SyuMan9.MouseClick
        '↓単独処理↓
        SYUSSEKI(sender, e)


    End Sub
#End Region

#Region "Lb_Lb_JyuMan4_J10_ダブルクリック"
    ''' <summary>
    ''' Double-click counterpart of the handler above.
    ''' </summary>
    Private Sub Lb_SyuMan4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Lb_SyuMan4.MouseDoubleClick, _
        Lb_SyuMan5.MouseDoubleClick, _
        Lb_SyuMan6.MouseDoubleClick, _
        Lb_SyuMan7.MouseDoubleClick, _
        Lb_SyuMan8.MouseDoubleClick, _
        Lb_SyuMan9.MouseDoubleClick
        '↓単独処理↓
        SYUSSEKI(sender, e)

    End Sub
#End Region

#Region "出席簿編集"
    ''' <summary>
    ''' Each click opens a new Form2 without blocking this form. Setting Owner keeps it above this
    ''' form and minimizes or closes it together with this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SyussekiHensyu.Click
        Dim Shutsuseki As New Form2
        Shutsuseki.Owner = Me
        Shutsuseki.Show()
    End Sub
#End Region


#Region "日数の再読込"
    Private Sub ResetNissuu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ResetNissuu.Click
        Call ResetNissuuLbl()
    End Sub
    ''' <summary>
    ''' Puts every column back to a consistent start. Lb_JyuMan and Lb_SyuMan get the same Setting
    ''' value while Lb_SyuteiMan and Lb_KesMan are 0, so Lb_SyuMan = Lb_JyuMan − (0 + 0) holds
    ''' without running the click formula.
    ''' </summary>
    Sub ResetNissuuLbl()
        '↓授業日数↓
        Lb_JyuMan4.Text = Setting.JYUGYOU4
        Lb_JyuMan5.Text = Setting.JYUGYOU5
        Lb_JyuMan6.Text = Setting.JYUGYOU6
        Lb_JyuMan7.Text = Setting.JYUGYOU7
        Lb_JyuMan8.Text = Setting.JYUGYOU8
        Lb_JyuMan9.Text = Setting.JYUGYOU9

        '↓修停日数↓
        Lb_SyuteiMan4.Text = "0"
        Lb_SyuteiMan5.Text = "0"
        Lb_SyuteiMan6.Text = "0"
        Lb_SyuteiMan7.Text = "0"
        Lb_SyuteiMan8.Text = "0"
        Lb_SyuteiMan9.Text = "0"
        '↓欠席日数↓
        Lb_KesMan4.Text = "0"
        Lb_KesMan5.Text = "0"
        Lb_KesMan6.Text = "0"
        Lb_KesMan7.Text = "0"
        Lb_KesMan8.Text = "0"
        Lb_KesMan9.Text = "0"
        '↓出席日数↓
        Lb_SyuMan4.Text = Setting.JYUGYOU4
        Lb_SyuMan5.Text = Setting.JYUGYOU5
        Lb_SyuMan6.Text = Setting.JYUGYOU6
        Lb_SyuMan7.Text = Setting.JYUGYOU7
        Lb_SyuMan8.Text = Setting.JYUGYOU8
        Lb_SyuMan9.Text = Setting.JYUGYOU9
    End Sub
#End Region

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Try
            ' Convert.ToInt32 rounds the Decimal value to the nearest integer, sending halves to
            ' the even one.
            Dim Syuban = Convert.ToInt32(NumericUpDown1.Value)
            ' The form is cleared before the pupil is loaded, so no value from the previously shown
            ' pupil is left in fields the load does not fill.
            Syokika()
            SeisekiYomikomi(Syuban)
        Catch ex As Exception
            MsgBox("Error!" _
           & vbCrLf _
           & "読み込みエラー[R:0022]" _
           & vbCrLf _
           & ex.Message _
           , MsgBoxStyle.Exclamation, "Error!")
        Finally
            ' Zeroes the bar whether or not the load succeeded; Syokika has already zeroed it once
            ' in its own Finally.
            ProgBar1.Value = 0
            ProgBar1.Refresh()
        End Try
    End Sub
    ''' <summary>
    ''' Flattens the tree in pre-order: each control comes right before all of its descendants, so a
    ''' Panel holding a Label yields Panel, then Label, then the next top-level control. A control
    ''' with no children adds nothing.
    ''' </summary>
    Function GetAllControls(ByVal top As Control) As Control()
        Dim buf As New ArrayList

        '指定されたコントロールの子コントロールを列挙する
        For Each ctrl As Control In top.Controls

            'childをリストに追加する
            buf.Add(ctrl)

            '子も子でコントロールを持っているかもしれないので調べる
            buf.AddRange(GetAllControls(ctrl))
        Next

        Return DirectCast(buf.ToArray(GetType(Control)), Control())
    End Function

    ''' <summary>
    ''' Returns a table from Name to control over every control under Container; the click handlers
    ''' use it to find a label by a built name. Keys compare with exact case.
    ''' </summary>
    Public Shared Function CreateControlCollection(ByVal Container As Control) As Hashtable
        Dim Hash As New Hashtable
        AppendControlCollection(Container, Hash)
        Return Hash
    End Function
    ''' <summary>
    ''' Each child's descendants are added before the child itself, and Item overwrites an existing
    ''' key. So when names repeat, the last one written wins, which lets a parent replace a
    ''' descendant of the same name.
    ''' </summary>
    Private Shared Sub AppendControlCollection(ByVal Container As Control, ByVal Hash As Hashtable)
        '列挙するコントロール
        Dim Control As Control

        For Each Control In Container.Controls
            If Control.Controls.Count > 0 Then
                AppendControlCollection(Control, Hash)
            End If
            Hash.Item(Control.Name) = Control
        Next
    End Sub

    ''' <summary>
    ''' Clears the record fields and resets the day counts while showing progress on ProgBar1. One
    ''' Try covers every step, so an error, such as CType failing on a ChBox_ control that is not a
    ''' CheckBox, skips all later resets and shows a message; the Finally then sets the bar back to
    ''' 0.
    ''' </summary>
    Sub Syokika()
        With ProgBar1
            Try
                .Value = 5
                .Refresh()

                '↓備考↓
                TextBox1.Text = ""
                Dim CHild_Datalist As Control() = GetAllControls(Me)
                Dim LabelChildData As Control
                For Each LabelChildData In CHild_Datalist
                    ' Strings.Left returns the whole name when it is shorter than 7 characters, so
                    ' short names simply fail the test.
                    If Strings.Left(LabelChildData.Name, 7) = "LblSei_" Then
                        LabelChildData.Text = "B"
                    End If
                    ' The bar is set on each pass, so it reads 1 for the whole first scan and 2
                    ' for the second.
                    .Value = 1
                    .Refresh()
                Next
                For Each LabelChildData In CHild_Datalist
                    If Strings.Left(LabelChildData.Name, 6) = "ChBox_" Then
                        CType(LabelChildData, CheckBox).Checked = False
                    End If
                    .Value = 2
                    .Refresh()
                Next

                .Value = 70

                '↓文字数↓
                TxtBox_KouSyo.Text = ""
                ' Each counter label gets its text with no number, matching the text box emptied
                ' on the line before.
                KoudouMoji.Text = "↑文字数は　です。"
                TxtBox_TokuSyo.Text = ""
                TokubetsuMoji.Text = "↑文字数は　です。"
                TxtBox_KakuKyoSyo.Text = ""
                KyoukaMoji.Text = "↑文字数は　です。"
                TxtBox_Sougou.Text = ""
                SougouMoji.Text = "↑文字数は　です。"

                .Value = 80
                .Refresh()
                '↓授業日数↓
                Lb_JyuMan4.Text = Setting.JYUGYOU4
                Lb_JyuMan5.Text = Setting.JYUGYOU5
                Lb_JyuMan6.Text = Setting.JYUGYOU6
                Lb_JyuMan7.Text = Setting.JYUGYOU7
                Lb_JyuMan8.Text = Setting.JYUGYOU8
                Lb_JyuMan9.Text = Setting.JYUGYOU9

                '↓修停日数↓
                Lb_SyuteiMan4.Text = "0"
                Lb_SyuteiMan5.Text = "0"
                Lb_SyuteiMan6.Text = "0"
                Lb_SyuteiMan7.Text = "0"
                Lb_SyuteiMan8.Text = "0"
                Lb_SyuteiMan9.Text = "0"

                .Value = 95
                .Refresh()
                '↓欠席日数↓
                Lb_KesMan4.Text = "0"
                Lb_KesMan5.Text = "0"
                Lb_KesMan6.Text = "0"
                Lb_KesMan7.Text = "0"
                Lb_KesMan8.Text = "0"
                Lb_KesMan9.Text = "0"
                .Value = 100
                .Refresh()
                '↓出席日数↓
                Lb_SyuMan4.Text = Setting.JYUGYOU4
                Lb_SyuMan5.Text = Setting.JYUGYOU5
                Lb_SyuMan6.Text = Setting.JYUGYOU6
                Lb_SyuMan7.Text = Setting.JYUGYOU7
                Lb_SyuMan8.Text = Setting.JYUGYOU8
                Lb_SyuMan9.Text = Setting.JYUGYOU9
            Catch ex As Exception
                MsgBox("エラー！" _
           & vbCrLf _
           & ex.Message _
           , MsgBoxStyle.Exclamation, "Error!")
            Finally
                .Value = 0
                .Refresh()
            End Try
        End With
    End Sub

#Region "新規作成"

    Private Sub Btn_AllClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_AllClear.Click
        Dim Ret As MsgBoxResult
        Dim DatasedClear As String = " 現在入力されている情報を消去しますか？" & vbCrLf _
                                   & "既に書き出されているデータは削除されません。"
        ' Only Yes clears, and No leaves every field as it is; the dialog title is
        ' Setting.App_Ver.
        Ret = MsgBox(DatasedClear, MsgBoxStyle.YesNo, Setting.App_Ver)
        Select Case Ret
            Case MsgBoxResult.Yes
                Syokika()
                NotifyIcon1.BalloonTipText = "データクリア完了！"
                ' The argument is the balloon timeout in milliseconds.
                NotifyIcon1.ShowBalloonTip(50)
        End Select
    End Sub

#End Region

End Class
