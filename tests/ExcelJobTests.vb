''' <summary>Save, load, class settings and preview, through the Excel stand-in.</summary>
Public Class ExcelJobTests
    Inherits FormTest

    ''' <summary>
    ''' One double-click turns the grade label from B to A, and one left click puts a single absence
    ''' day on Lb_KesMan4. The asserts after the reload expect exactly these values.
    ''' </summary>
    Private Shared Sub FillPupil(ByVal main As Form1)
        main.TextBox1.Text = "佐藤花子"
        main.ComDanJyo.SelectedItem = "女"
        Raise(main.LblSei_Koku1, "DoubleClick", EventArgs.Empty)
        main.ChBox_Kou2.Checked = True
        main.TxtBox_KouSyo.Text = "よくがんばりました。"
        Click(main.Lb_KesMan4, MouseButtons.Left)
    End Sub

    ''' <summary>
    ''' Each row gives a grade, the layout folder it uses, and the sheet-3 cells where that layout
    ''' keeps the name, first grade, comment, lesson total and absence total.
    ''' </summary>
    <Theory>
    <InlineData(1, "低学年", "S2", "O23", "R6", "V49", "V51")>
    <InlineData(3, "3年生", "R2", "N24", "Q6", "U56", "U58")>
    <InlineData(5, "高学年", "R2", "N24", "Q6", "U60", "U62")>
    Public Sub SaveWritesThePupilAndLoadShowsItAgain(ByVal grade As Integer, ByVal folder As String, ByVal nameCell As String, ByVal koku1Cell As String, ByVal commentCell As String, ByVal lessonTotalCell As String, ByVal absentTotalCell As String)
        Fresh()
        Dim main = StartWith(grade, "前期")
        FillPupil(main)
        ' With this box checked, the save also writes the page margins. The top margin checked
        ' below must equal 1 cm in points: 72 / 2.54 ≈ 28.346, compared to three decimals.
        main.ChBox_PageSet.Checked = True
        Press(main.Btn_Save)
        main.Dispose()

        Dim book = Workbook("前期", folder)
        Assert.True(File.Exists(Path.Combine(Here, "前期", folder, "Backup", folder & ".xls")))
        Assert.Equal(1.0, Cell(book, 1, "A4"))
        Assert.Equal("佐藤花子", Cell(book, 1, "B4"))
        Assert.Equal("A", Cell(book, 1, "C4"))
        Assert.Equal("女", Cell(book, 1, "CC4"))
        Assert.Equal("佐藤花子", Cell(book, 2, "B10"))
        Assert.Equal("佐藤花子", Cell(book, 3, nameCell))
        Assert.Equal("A", Cell(book, 3, koku1Cell))
        Assert.Equal("よくがんばりました。", Cell(book, 3, commentCell))
        ' StartWith writes lesson counts 10 to 15 for the six months, so the lesson total is
        ' 10+11+12+13+14+15 = 75. The absence total is the single click made in FillPupil.
        Assert.Equal(75.0, Cell(book, 3, lessonTotalCell))
        Assert.Equal(1.0, Cell(book, 3, absentTotalCell))
        Dim app As New Microsoft.Office.Interop.Excel.Application()
        Assert.Equal(app.CentimetersToPoints(1), app.Workbooks.Open(book).Worksheets(3).PageSetup.TopMargin, 3)

        ' The Yes answers the first box that the start shows; after it, the saved pupil appears in
        ' the form again.
        Answers.Enqueue(DialogResult.Yes)
        main = StartWith(grade, "前期")
        Assert.Equal("佐藤花子", main.TextBox1.Text)
        Assert.Equal("女", main.ComDanJyo.SelectedItem)
        Assert.Equal("A", main.LblSei_Koku1.Text)
        Assert.True(main.ChBox_Kou2.Checked)
        Assert.Equal("よくがんばりました。", main.TxtBox_KouSyo.Text)
        Assert.Equal("1", main.Lb_KesMan4.Text)
        ' Moving to pupil 2 shows an empty name, and moving back to 1 reads the saved row again.
        ' The open menu likewise restores the comment cleared below.
        main.NumericUpDown1.Value = 2
        Assert.Equal("", main.TextBox1.Text)
        main.NumericUpDown1.Value = 1
        Assert.Equal("佐藤花子", main.TextBox1.Text)
        main.TxtBox_KouSyo.Text = ""
        main.開くToolStripMenuItem.PerformClick()
        Assert.Equal("よくがんばりました。", main.TxtBox_KouSyo.Text)
    End Sub

    <Fact>
    Public Sub LoadTakesTextInADayCountAsZeroAndGoesOn()
        Fresh()
        Dim app As New Microsoft.Office.Interop.Excel.Application()
        Dim book = app.Workbooks.Open(Workbook("前期", "低学年"))
        book.Worksheets(1).Range("BE4").Value = "-"
        book.Worksheets(1).Range("CB4").Value = 7
        book.Save()

        Answers.Enqueue(DialogResult.Yes)
        Dim main = StartWith(1, "前期")
        Assert.Equal("0", main.Lb_JyuMan4.Text)
        Assert.Equal("7", main.Lb_SyuMan9.Text)
        Assert.DoesNotContain(Seen, Function(box) box.Contains("エラー"))
    End Sub

    <Fact>
    Public Sub SecondTermSaveCarriesTheFirstTermAttendance()
        Fresh()
        Dim main = StartWith(1, "前期")
        FillPupil(main)
        Press(main.Btn_Save)
        main.Dispose()
        main = StartWith(1, "後期")
        main.TextBox1.Text = "佐藤花子"
        main.保存ToolStripMenuItem.PerformClick()
        main.Dispose()

        Dim book = Workbook("後期", "低学年")
        Assert.Equal("後期", Cell(book, 3, "G2"))
        ' Both terms' settings files give lessons 10 to 15, which is 75 each. The second-term
        ' total V49 is therefore 150, and F49 and F51 carry the first term's figures.
        Assert.Equal(10.0, Cell(book, 3, "F49"))
        Assert.Equal(1.0, Cell(book, 3, "F51"))
        Assert.Equal(10.0, Cell(book, 3, "O49"))
        Assert.Equal(150.0, Cell(book, 3, "V49"))
    End Sub

    <Fact>
    Public Sub ClassSettingsAreWrittenAndReadBack()
        Fresh()
        Dim main = Start()
        main.Txt_Heisei.Text = "24"
        main.TxtTannin.Text = "鈴木"
        main.Num_Gakunen.Value = 4
        main.Num_Kumi.Value = 3
        main.Rad_Kouki.Checked = True
        For Each count In {main.Txt_SetMan4, main.Txt_SetMan5, main.Txt_SetMan6, main.Txt_SetMan7, main.Txt_SetMan8, main.Txt_SetMan9}
            count.Value = 20
        Next
        Press(main.Btn_Setting)

        ' The settings file keeps a fixed line order: year, teacher, grade, class, term, then the
        ' six monthly lesson counts.
        Assert.Equal({"24", "鈴木", "4", "3", "後期", "20", "20", "20", "20", "20", "20"}, File.ReadAllLines(Path.Combine(Here, "個人設定.seia")))
        Dim book = Workbook("後期", "4年生")
        Assert.Equal(20.0, Cell(book, 1, "BE4"))
        Assert.Equal("鈴木", Cell(book, 2, "AQ4"))
        Assert.Equal("4年生用", main.Gak_nin.Text)

        Press(main.SettingClearBtn)
        Assert.Equal("", main.TxtTannin.Text)
        ' OK and No answer, in order, the two boxes the load shows; the cleared teacher name must
        ' then come back from the file.
        Answers.Enqueue(DialogResult.OK)
        Answers.Enqueue(DialogResult.No)
        Press(main.LoadBtn)
        Assert.Equal("鈴木", main.TxtTannin.Text)
        Assert.Equal(3D, main.Num_Kumi.Value)
        Assert.Equal(20D, main.Txt_SetMan4.Value)
        Assert.True(main.Rad_Kouki.Checked)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub PreviewShowsTheCommentsWithoutSaving()
        Fresh()
        Dim main = StartWith(1, "前期")
        main.TxtBox_TokuSyo.Text = "係の仕事"
        ' A byte snapshot of the workbook proves that the preview path leaves the file untouched.
        Dim before = File.ReadAllBytes(Workbook("前期", "低学年"))
        Dim printed As New StringWriter()
        Dim console = System.Console.Out
        System.Console.SetOut(printed)
        Answers.Enqueue(DialogResult.OK)
        Press(main.PreviewBtn)
        System.Console.SetOut(console)
        main.Dispose()

        Assert.Contains(Teig_TokuShoken_Range & ": 係の仕事", printed.ToString())
        Assert.Equal(before, File.ReadAllBytes(Workbook("前期", "低学年")))
    End Sub
End Class
