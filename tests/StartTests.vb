''' <summary>
''' Checks start-up: one test builds the splash screen and main form through the framework's
''' protected hooks and reads back settings shown on the form; the other removes a workbook template
''' and expects an error and a hidden window.
''' </summary>
Public Class StartTests
    Inherits FormTest
    <Fact>
    Public Sub StartBringsUpTheMainWindowWithItsSettings()
        Fresh()
        File.WriteAllLines(Path.Combine(Here, "個人設定.seia"), {"23", "山田先生", "3", "2", "後期", "10", "11", "12", "13", "14", "15"})
        Dim app As New My.MyApplication()
        ' Both hooks are non-public, so reflection calls them, splash screen first, without
        ' running the application's message loop.
        For Each part In {"OnCreateSplashScreen", "OnCreateMainForm"}
            GetType(My.MyApplication).GetMethod(part, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app, Nothing)
        Next
        Assert.IsType(Of SplashScreen1)(app.SplashScreen)
        Dim main = Assert.IsType(Of Form1)(GetType(My.MyApplication).GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(app))
        ' Showing the form raises its Load event before the controls are read.
        main.Show()

        Assert.Equal("-SeisekiApp- 成績評価アプリケーション", main.Text)
        Assert.Equal("Ver:3.32.0", main.Lbl_Info_Ver2.Text)
        Assert.Equal("Hanako Sato", main.Lbl_Info_Seisaku2.Text)
        Assert.Equal("3年生用", main.Gak_nin.Text)
        Assert.Equal("山田先生", main.TxtTannin.Text)
        Assert.True(main.Rad_Kouki.Checked)
        Assert.Equal("10月", main.Lb_Man4.Text)
        Assert.Equal("15", main.Lb_JyuMan9.Text)
        Dim registration = File.ReadAllLines(Path.Combine(Here, "Setting", "LocSet.seia"))
        Assert.InRange(CInt(registration(0)), 10001, 99998)
        ' No application run ever closes this splash screen, so the test disposes it itself.
        app.SplashScreen.Dispose()
    End Sub

    <Fact>
    Public Sub MissingTemplateClosesTheProgramWithAnError()
        Fresh()
        File.Delete(Workbook("後期", "高学年"))
        Dim main = Start()
        Assert.Contains(Seen, Function(s) s.Contains("高学年.xls"))
        Assert.False(main.Visible)
    End Sub
End Class
