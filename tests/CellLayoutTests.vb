''' <summary>The cell layout editor, opened directly since the registration check guards its menu.</summary>
Public Class CellLayoutTests
    Inherits FormTest
    ''' <summary>
    ''' The editor's OK writes this file and the test restores it at the end, because the layout
    ''' globals it loads outlive a single test.
    ''' </summary>
    Private Shared ReadOnly CellFile As String = Path.Combine(Here, "Setting", "CellSetting.seia")

    Private Shared Function OpenEditor() As RangeSetForm
        Dim editor As New RangeSetForm()
        editor.Show()
        Return editor
    End Function

    <Fact>
    Public Sub EditedCellsAreSavedLoadedAtStartAndUsedBySave()
        Fresh()
        Dim main = StartWith(1, "後期")
        Dim editor = OpenEditor()
        Assert.Equal("S", editor.Teig_ComKihon_6.SelectedItem)
        Assert.Equal(2D, editor.Teig_NumKihon_6.Value)
        editor.Button_OK.PerformClick()
        Dim defaults = File.ReadAllLines(CellFile)
        ' Pressing OK with nothing changed writes 45 lines. The first line holds column-letter and
        ' row-number pairs.
        Assert.Equal(45, defaults.Length)
        Assert.Equal("B,2,G,2,I,2,L,2,Q,2,S,2", defaults(0))

        Try
            editor = OpenEditor()
            editor.Teig_ComJyuN_12.SelectedItem = "X"
            editor.Teig_ComJyuN_13.SelectedItem = "Y"
            editor.Koug_NumKihon_6.Value = 3
            editor.Chug_ComJyuN_13.SelectedItem = "Z"
            editor.Koug_ComKesN_9.SelectedItem = "Z"
            editor.Button_OK.PerformClick()
            Assert.Equal("X49", Teig_NissJyugyo3_Range)
            Assert.Equal("R3", Koug_NameCell_Range)
            main.Dispose()

            ' These globals are overwritten before Start, so the asserts below show that starting
            ' the main window reloads them from the saved layout file.
            Teig_NissJyugyoRange_Array = {"F", "49"}
            Teig_NissJyugyoKei_Range = "V49"
            Chug_NissJyugyoKei_Range = ""
            Koug_NissKesseki12_Range = ""
            main = Start()
            Assert.Equal("Y49", Teig_NissJyugyoKei_Range)
            Assert.Equal("Z56", Chug_NissJyugyoKei_Range)
            Assert.Equal("Z62", Koug_NissKesseki12_Range)
            main.NumericUpDown1.Value = 5
            Press(main.Btn_ResetNissuu)
            Press(main.Btn_Save)
            main.Dispose()
            Dim book = Workbook("後期", "低学年")
            ' The edits above moved the third lesson column to X and the total to Y, so the saved
            ' numbers land in X49 and Y49 instead of the original cells.
            Assert.Equal(15.0, Cell(book, 7, "X49"))
            Assert.Equal(75.0, Cell(book, 7, "Y49"))

            editor = OpenEditor()
            Assert.Equal("X", editor.Teig_ComJyuN_12.SelectedItem)
            editor.Teig_ComJyuN_12.SelectedItem = "C"
            editor.Button_SetDefolt.PerformClick()
            ' After Button_SetDefolt the selection still reads X, the value loaded when the editor
            ' opened, and not the C chosen just before.
            Assert.Equal("X", editor.Teig_ComJyuN_12.SelectedItem)
            editor.Button_Cancel.PerformClick()
        Finally
            ' Writing the untouched lines back and reloading them returns the layout globals to
            ' their defaults for the tests that follow.
            File.WriteAllLines(CellFile, defaults)
            CellSetting_Loads()
        End Try
    End Sub
End Class
