Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lays the program's folder anew for each test, and answers the modal boxes the jobs show on
''' their way, so a test never blocks on one.
''' </summary>
Friend Module Harness
    Friend ReadOnly Here As String = Application.StartupPath

    ''' <summary>What each modal box showed: its caption and message, in order.</summary>
    Friend ReadOnly Seen As New List(Of String)
    ''' <summary>
    ''' How to answer the next modal boxes: a DialogResult presses that button, an Action(Of Form)
    ''' works the dialog itself. With the queue empty, a box gets OK, else No, else Cancel.
    ''' </summary>
    Friend ReadOnly Answers As New Queue(Of Object)
    Private WithEvents Driver As Timer
    Private ReadOnly Started As New List(Of Form)
    ''' <summary>The lesson counts a fresh start of the program has, before any test sets them.</summary>
    Private ReadOnly Lessons As Integer() = {Setting.JYUGYOU4, Setting.JYUGYOU5, Setting.JYUGYOU6, Setting.JYUGYOU7, Setting.JYUGYOU8, Setting.JYUGYOU9}

    Friend Sub Fresh()
        File.Delete(Path.Combine(Here, "個人設定.seia"))
        If Directory.Exists(Path.Combine(Here, "Setting")) Then Directory.Delete(Path.Combine(Here, "Setting"), True)
        For Each term In {"前期", "後期"}
            If Directory.Exists(Path.Combine(Here, term)) Then Directory.Delete(Path.Combine(Here, term), True)
            Dim templates = Path.Combine(Here, "templates", term)
            For Each template In Directory.GetFiles(templates, "*.xls", SearchOption.AllDirectories)
                Dim target = Path.Combine(Here, term, template.Substring(templates.Length + 1))
                Directory.CreateDirectory(Path.GetDirectoryName(target))
                File.Copy(template, target)
            Next
        Next
        Setting.JYUGYOU4 = Lessons(0) : Setting.JYUGYOU5 = Lessons(1) : Setting.JYUGYOU6 = Lessons(2)
        Setting.JYUGYOU7 = Lessons(3) : Setting.JYUGYOU8 = Lessons(4) : Setting.JYUGYOU9 = Lessons(5)
        Seen.Clear()
        Answers.Clear()
        If Driver Is Nothing Then Driver = New Timer() With {.Interval = 50}
        Driver.Start()
    End Sub

    ''' <summary>Starts the main window as the program does, after Fresh, and returns it loaded.</summary>
    Friend Function Start() As Form1
        Dim main As New Form1()
        Started.Add(main)
        main.Show()
        Return main
    End Function

    Friend Function StartWith(ByVal grade As Integer, ByVal term As String) As Form1
        File.WriteAllLines(Path.Combine(Here, "個人設定.seia"), {"23", "山田", CStr(grade), "2", term, "10", "11", "12", "13", "14", "15"})
        Return Start()
    End Function

    Friend Sub CloseAll()
        For Each window In Started.Concat(Application.OpenForms.Cast(Of Form)()).ToList()
            ' Mono leaves the main window's tray icon shown after Dispose; its finalizer would then
            ' reach the display connection after the run has closed it.
            If TypeOf window Is Form1 Then DirectCast(window, Form1).NotifyIcon1.Visible = False
            window.Dispose()
        Next
        Started.Clear()
        Driver.Dispose()
        Driver = Nothing
    End Sub

    Friend Function Workbook(ByVal term As String, ByVal folder As String) As String
        Return Path.Combine(Here, term, folder, folder & ".xls")
    End Function

    ''' <summary>A cell of the workbook on disk, as the Excel stand-in reads it.</summary>
    Friend Function Cell(ByVal book As String, ByVal sheet As Integer, ByVal address As String) As Object
        Dim app As New Microsoft.Office.Interop.Excel.Application()
        Dim opened = app.Workbooks.Open(book)
        Return opened.Worksheets(sheet).Range(address).Value
    End Function

    ''' <summary>Raises a control's event as a user would, through its protected On... method.</summary>
    Friend Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    ''' <summary>Brings the button's tab to the front, as a user must, and clicks it.</summary>
    Friend Sub Press(ByVal button As Button)
        Dim page = button.Parent
        While page IsNot Nothing AndAlso Not TypeOf page Is TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then DirectCast(page.Parent, TabControl).SelectedTab = DirectCast(page, TabPage)
        button.PerformClick()
    End Sub

    Friend Sub Click(ByVal target As Control, ByVal button As MouseButtons)
        Raise(target, "MouseClick", New MouseEventArgs(button, 1, 1, 1, 0))
    End Sub

    Private Sub Driver_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Driver.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not box.Modal OrElse Not box.Visible Then Continue For
            Dim message = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Seen.Add(box.Text & ": " & If(message Is Nothing, "", CStr(message.GetValue(box))))
            Dim answer As Object = If(Answers.Count > 0, Answers.Dequeue(), Nothing)
            If TypeOf answer Is Action(Of Form) Then
                DirectCast(answer, Action(Of Form))(box)
                Return
            End If
            Dim buttons = box.Controls.OfType(Of Button)().ToList()
            For Each wanted In If(answer Is Nothing, {DialogResult.OK, DialogResult.No, DialogResult.Cancel}, {CType(answer, DialogResult)})
                Dim found = buttons.FirstOrDefault(Function(b) b.DialogResult = wanted)
                If found IsNot Nothing Then
                    found.PerformClick()
                    Return
                End If
            Next
            box.DialogResult = If(answer Is Nothing, DialogResult.Cancel, CType(answer, DialogResult))
            Return
        Next
    End Sub
End Module

''' <summary>
''' Disposes every window a test left, and the box driver, so that no finalizer reaches Mono's
''' display connection after the run.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Harness.CloseAll()
    End Sub
End Class
