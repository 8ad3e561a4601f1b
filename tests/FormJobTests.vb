''' <summary>
''' Grades, attendance, comments, clearing, menus and registration on the forms themselves, driven
''' as a user drives them.
''' </summary>
Public Class FormJobTests
    Inherits FormTest

    ''' <summary>
    ''' Single throws unless exactly one form of that type is open, so each call also checks that
    ''' the button opened exactly one editor.
    ''' </summary>
    Private Shared Function OpenedForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub GradeLabelCyclesBThroughAAndC()
        Fresh()
        Dim main = Start()
        Dim grades As New List(Of String)
        For i = 1 To 3
            Raise(main.LblSei_San2, "DoubleClick", EventArgs.Empty)
            grades.Add(main.LblSei_San2.Text)
        Next
        ' A fresh label reads B, and double-clicks step B→A→C→B. The "?" case shows that any
        ' unknown text restarts at B.
        Assert.Equal({"A", "C", "B"}, grades)
        main.LblSei_San2.Text = "?"
        Raise(main.LblSei_San2, "DoubleClick", EventArgs.Empty)
        Assert.Equal("B", main.LblSei_San2.Text)
    End Sub

    <Fact>
    Public Sub LayoutSwitchEnablesThatLayoutsSubjects()
        Fresh()
        Dim main = Start()
        main.SET高学年用TSMItem.PerformClick()
        Assert.True(main.GrSei_Kate.Enabled AndAlso main.TxtBox_Sougou.Enabled)
        Assert.False(main.GrSei_Sei.Enabled)
        Dim seen As New List(Of String)
        For i = 1 To 4
            ' Each double-click on the layout label steps to the next layout, wrapping from the
            ' high-grade one to the low-grade one. The recorded string joins the label text with
            ' three Enabled flags so one assert covers each step.
            Raise(main.Gak_nin, "DoubleClick", EventArgs.Empty)
            seen.Add(main.Gak_nin.Text & main.GrSei_Sei.Enabled & main.GrSei_Kate.Enabled & main.ChBox_Toku3.Enabled)
        Next
        Assert.Equal({"低学年用TrueFalseFalse", "3年生用FalseFalseFalse", "4年生用FalseFalseTrue", "高学年用FalseTrueTrue"}, seen)
    End Sub

    <Fact>
    Public Sub DayCountersStayWithinZeroAndThirtyOneAndDaysPresentFollow()
        Fresh()
        Dim main = Start()
        Click(main.Lb_KesMan5, MouseButtons.Left)
        Click(main.Lb_KesMan5, MouseButtons.Left)
        ' Two left clicks give 2 absence days, and days present drops from 18 to 16. Three right
        ' clicks stop at 0, not -1, so 18 returns. A lesson count of 31 does not rise on a further
        ' click.
        Assert.Equal("2", main.Lb_KesMan5.Text)
        Assert.Equal("16", main.Lb_SyuMan5.Text)
        Click(main.Lb_KesMan5, MouseButtons.Right)
        Click(main.Lb_KesMan5, MouseButtons.Right)
        Click(main.Lb_KesMan5, MouseButtons.Right)
        Assert.Equal("0", main.Lb_KesMan5.Text)
        Assert.Equal("18", main.Lb_SyuMan5.Text)
        main.Lb_JyuMan5.Text = "31"
        Click(main.Lb_JyuMan5, MouseButtons.Left)
        Assert.Equal("31", main.Lb_JyuMan5.Text)
        Assert.Equal("31", main.Lb_SyuMan5.Text)

        ' The reset puts the month back to 18 lesson days, the count the form started with, and
        ' days present follows it.
        Press(main.Btn_ResetNissuu)
        Assert.Equal("18", main.Lb_JyuMan5.Text)
        Assert.Equal("18", main.Lb_SyuMan5.Text)
    End Sub

    <Fact>
    Public Sub AttendanceEditorCopiesBackOnOkOnly()
        Fresh()
        Dim main = Start()
        Press(main.Btn_SyussekiHensyu)
        Dim editor = OpenedForm(Of Form2)()
        Assert.Equal("19", editor.Tx_JyuM4.Text)
        editor.Tx_JyuK9.Text = "3"
        ' Button2 closes the attendance editor without copying, so the absence stays 0; only
        ' Button1 copies its values back.
        editor.Button2.PerformClick()
        Assert.Equal("0", main.Lb_KesMan9.Text)

        Press(main.Btn_SyussekiHensyu)
        editor = OpenedForm(Of Form2)()
        editor.Tx_JyuK9.Text = "3"
        editor.Tx_JyuS9.Text = "17"
        editor.Button1.PerformClick()
        Assert.Equal("3", main.Lb_KesMan9.Text)
        Assert.Equal("17", main.Lb_SyuMan9.Text)
    End Sub

    <Fact>
    Public Sub CommentCountsHalfTheShiftJisBytesAgainstTheLayoutsLimit()
        Fresh()
        Dim main = Start()
        main.TxtBox_KouSyo.Text = "あいA"
        ' In Shift-JIS, "あいA" is 2+2+1 = 5 bytes, shown as 2.5 characters; "ABCD" is 4 bytes,
        ' shown as 2. Each limit is 14 characters a line, so 10, 8 and 9 lines give 140, 112 and
        ' 126.
        Assert.Equal("入力文字数は2.5文字です。" & vbCrLf & "最大全角140字/10行入力可能です。", main.KoudouMoji.Text)
        main.SET高学年用TSMItem.PerformClick()
        main.TxtBox_Sougou.Text = "ABCD"
        Assert.Equal("入力文字数は2文字です。" & vbCrLf & "最大全角112字/8行入力可能です。", main.SougouMoji.Text)

        Press(main.Btn_OpenForm4)
        Dim editor = OpenedForm(Of Form4)()
        Assert.Equal("あいA", editor.TxtBox_KouSyo.Text)
        Assert.StartsWith("入力文字数は2.5文字です。", editor.KoudouMoji.Text)
        Assert.EndsWith("最大全角126字/9行入力可能です。", editor.KoudouMoji.Text)
        editor.TxtBox_TokuSyo.Text = "係の仕事"
        editor.Btn_OK.PerformClick()
        Assert.Equal("係の仕事", main.TxtBox_TokuSyo.Text)
        Assert.Equal("ABCD", main.TxtBox_Sougou.Text)
    End Sub

    <Fact>
    Public Sub AllClearResetsTheFormOnlyAfterYes()
        Fresh()
        Dim main = Start()
        Raise(main.LblSei_On1, "DoubleClick", EventArgs.Empty)
        main.ChBox_Kou3.Checked = True
        main.TxtBox_KakuKyoSyo.Text = "国語"
        Click(main.Lb_SyuteiMan6, MouseButtons.Left)
        ' The No leaves every mark in place; only the Yes below resets the grade to B, the box to
        ' unchecked, the text to empty and the count to 0.
        Answers.Enqueue(DialogResult.No)
        main.Btn_AllClear.PerformClick()
        Assert.Equal("A", main.LblSei_On1.Text)

        Answers.Enqueue(DialogResult.Yes)
        main.全てクリアToolStripMenuItem.PerformClick()
        Assert.Equal("B", main.LblSei_On1.Text)
        Assert.False(main.ChBox_Kou3.Checked)
        Assert.Equal("", main.TxtBox_KakuKyoSyo.Text)
        Assert.Equal("0", main.Lb_SyuteiMan6.Text)
    End Sub

    <Fact>
    Public Sub EmptyLineInTheSettingsFileResetsTheSettings()
        Fresh()
        ' The fourth line, the class, is empty. The asserts expect the year to be blank, the grade
        ' to be 1 and the term to be first, while the layout label still reads the third-grade
        ' layout.
        File.WriteAllLines(Path.Combine(Here, "個人設定.seia"), {"23", "山田", "3", "", "後期", "10", "11", "12", "13", "14", "15"})
        Dim main = Start()
        Assert.Equal("", main.Txt_Heisei.Text)
        Assert.Equal(1D, main.Num_Gakunen.Value)
        Assert.True(main.Rad_Zenki.Checked)
        Assert.Equal("3年生用", main.Gak_nin.Text)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Fresh()
        Dim main = Start()
        ' The action types a password into the dialog's single text box and presses its accept
        ' button; Single fails if the dialog holds more or fewer text boxes.
        Answers.Enqueue(New Action(Of Form)(
            Sub(box)
                box.Controls.OfType(Of TextBox)().Single().Text = "CO1234"
                box.AcceptButton.PerformClick()
            End Sub))
        main.認証ToolStripMenuItem.PerformClick()
        Assert.Contains(Seen, Function(s) s.Contains("パスワードが違います。"))
        ' After the refusal, the protected cell-number menu stays disabled and the authentication
        ' menu stays available.
        Assert.False(main.書出セル番号変更ToolStripMenuItem.Enabled)
        Assert.True(main.認証ToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub MarginsAreKeptOnOkOnly()
        Fresh()
        Dim main = Start()
        main.ToolStripMenu_MarginSet.PerformClick()
        Dim margins = OpenedForm(Of MarginSET_Form)()
        margins.Num_MarginT.Value = 3
        ' Closing the window without Button1 keeps Margin_T at 1. The Finally below resets the two
        ' changed margins, because Setting is shared by every test and Fresh does not reset it.
        margins.Close()
        Assert.Equal(1, Setting.Margin_T)

        main.ToolStripMenu_MarginSet.PerformClick()
        margins = OpenedForm(Of MarginSET_Form)()
        margins.Num_MarginT.Value = 3
        margins.Num_MarginL.Value = 2
        margins.Button1.PerformClick()
        Try
            Assert.Equal({3, 1, 2, 1}, {Setting.Margin_T, Setting.Margin_B, Setting.Margin_L, Setting.Margin_R})
        Finally
            Setting.Margin_T = 1
            Setting.Margin_L = 1
        End Try
    End Sub

    <Fact>
    Public Sub HighContrastSwitchesColoursAndBack()
        Fresh()
        Dim main = Start()
        main.ToolStripMenu_HiContrast.PerformClick()
        ' The first click switches to black backgrounds with no background image; the second
        ' restores transparent colours and the image.
        Assert.Equal(Drawing.Color.Black, main.Gakusyu1.BackColor)
        Assert.Null(main.BackgroundImage)
        main.ToolStripMenu_HiContrast.PerformClick()
        Assert.Equal(Drawing.Color.Transparent, main.Gakusyu1.BackColor)
        Assert.NotNull(main.BackgroundImage)
    End Sub

    <Fact>
    Public Sub ExcelVisibleIsKeptAcrossARestart()
        Fresh()
        Dim main = Start()
        main.ExcelVisibleToolStripMenuItem.PerformClick()
        Try
            ' Saving and reloading the settings stands in for a restart, so the checked state must
            ' come from the stored setting. The Finally clears it, because it persists outside the
            ' test folder.
            My.MySettings.Default.Save()
            My.MySettings.Default.Reload()
            main = Start()
            Assert.True(main.ExcelVisibleToolStripMenuItem.Checked)
        Finally
            My.MySettings.Default.ExlAppVisible = False
            My.MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub InformationHelpAndQuitMenus()
        Fresh()
        Dim main = Start()
        main.情報ToolStripMenuItem1.PerformClick()
        ' Seen holds each box's caption and message, so this finds the version text in the
        ' information box.
        Assert.Contains(Seen, Function(s) s.Contains("3.32.0　2011年"))
        Answers.Enqueue(DialogResult.OK)
        main.使い方ToolStripMenuItem.PerformClick()
        ' Tab 7 is selected after the help menu's box is answered with OK.
        Assert.Equal(7, main.TabControl1.SelectedIndex)
        Answers.Enqueue(DialogResult.No)
        ' No keeps the main window shown; the Yes that follows hides it.
        main.終了ToolStripMenuItem.PerformClick()
        Assert.True(main.Visible)
        Answers.Enqueue(DialogResult.Yes)
        main.終了ToolStripMenuItem.PerformClick()
        Assert.False(main.Visible)
    End Sub
End Class
