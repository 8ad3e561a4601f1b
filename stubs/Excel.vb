' Stands in for Microsoft Excel and its interop assembly (Microsoft.Office.Interop.Excel), which
' cannot be had here: only the members the program calls, doing the real work on .xls files
' through NPOI. Excel's on-screen print preview is not rebuilt (see Worksheet.PrintPreview).
Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>Excel itself; CreateObject("Excel.Application") makes it through its ProgId.</summary>
    <ProgId("Excel.Application"), ComVisible(True)>
    Public Class Application
        ''' <summary>
        ''' Visible is only stored here and nothing reads it; in Excel, setting it shows or hides
        ''' the Excel window.
        ''' </summary>
        Public Property Visible As Boolean
        ''' <summary>
        ''' DisplayAlerts is stored but never read, since this stub never shows a prompt; in Excel,
        ''' False suppresses its alert and confirmation prompts.
        ''' </summary>
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks()

        ''' <summary>
        ''' Quit does nothing in this stub, whereas Excel's Quit ends the Excel process.
        ''' </summary>
        Public Sub Quit()
        End Sub

        Public Function CentimetersToPoints(ByVal Centimeters As Double) As Double
            Return Centimeters * 72.0 / 2.54
        End Function
    End Class

    Public Class Workbooks
        ''' <summary>Loads the .xls at Filename; the file stays closed until Save.</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            ' The file is read in full and closed at once, so it is not held open afterwards,
            ' unlike Excel, which keeps an opened workbook's file in use until the workbook is
            ' closed.
            Using stream As New FileStream(Filename, FileMode.Open, FileAccess.Read)
                Return New Workbook(Filename, New HSSFWorkbook(stream))
            End Using
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly path As String
        Friend ReadOnly Book As HSSFWorkbook
        Private ReadOnly fontStyles As New Dictionary(Of String, ICellStyle)

        Friend Sub New(ByVal path As String, ByVal book As HSSFWorkbook)
            Me.path = path
            Me.Book = book
        End Sub

        ''' <summary>The sheet at a 1-based position.</summary>
        Public ReadOnly Property Worksheets(ByVal Index As Object) As Worksheet
            Get
                ' Only a numeric position works here, because CInt fails on a sheet name; Excel's
                ' Worksheets also takes a sheet's name as Index.
                Return New Worksheet(Me, Book.GetSheetAt(CInt(Index) - 1))
            End Get
        End Property

        ''' <summary>Writes the workbook back to the file it came from, formulas computed.</summary>
        Public Sub Save()
            HSSFFormulaEvaluator.EvaluateAllFormulaCells(Book)
            Using stream As New FileStream(path, FileMode.Create, FileAccess.Write)
                Book.Write(stream)
            End Using
        End Sub

        ''' <summary>Drops whatever was not saved; no prompt is shown, so SaveChanges is not asked for.</summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        End Sub

        ''' <summary>One cell style per font name, since an .xls holds only about 4,000 styles.</summary>
        Friend Function FontStyle(ByVal name As String) As ICellStyle
            Dim style As ICellStyle = Nothing
            If Not fontStyles.TryGetValue(name, style) Then
                Dim font As IFont = Book.CreateFont()
                font.FontName = name
                style = Book.CreateCellStyle()
                style.SetFont(font)
                fontStyles(name) = style
            End If
            Return style
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Parent As Workbook
        Friend ReadOnly Sheet As ISheet

        Friend Sub New(ByVal parent As Workbook, ByVal sheet As ISheet)
            Me.Parent = parent
            Me.Sheet = sheet
        End Sub

        ''' <summary>Range("B2"), Range("B2:C3") or Range(first, last), each an address or a Range.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim first As CellRangeAddress = Area(Cell1)
                Dim last As CellRangeAddress = If(Cell2 Is Nothing, first, Area(Cell2))
                Return New Range(Me, Math.Min(first.FirstRow, last.FirstRow), Math.Min(first.FirstColumn, last.FirstColumn),
                                 Math.Max(first.LastRow, last.LastRow), Math.Max(first.LastColumn, last.LastColumn))
            End Get
        End Property

        Private Shared Function Area(ByVal cell As Object) As CellRangeAddress
            Dim r As Range = TryCast(cell, Range)
            If r IsNot Nothing Then Return New CellRangeAddress(r.Row1, r.Row2, r.Col1, r.Col2)
            Dim address As String = CStr(cell).Replace("$", "")
            If address.Contains(":") Then Return CellRangeAddress.ValueOf(address)
            Dim c As New CellReference(address)
            Return New CellRangeAddress(c.Row, c.Row, c.Col, c.Col)
        End Function

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 0, 0, 65535, 255)
            End Get
        End Property

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return New PageSetup(Me)
            End Get
        End Property

        ''' <summary>
        ''' Excel's on-screen print preview is not rebuilt: this prints the sheet's non-empty cells,
        ''' one "address: value" line each, to standard output.
        ''' </summary>
        Public Sub PrintPreview()
            For Each row As IRow In Sheet
                For Each cell As ICell In row
                    Dim value As Object = Global.Microsoft.Office.Interop.Excel.Range.ValueOf(cell)
                    If value IsNot Nothing Then
                        Console.WriteLine(New CellReference(cell).FormatAsString() & ": " & value.ToString())
                    End If
                Next
            Next
        End Sub
    End Class

    ''' <summary>A rectangle of cells, rows and columns 0-based inside.</summary>
    Public Class Range
        Private ReadOnly Owner As Worksheet
        Friend ReadOnly Row1, Col1, Row2, Col2 As Integer

        Friend Sub New(ByVal owner As Worksheet, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            Me.Owner = owner
            Me.Row1 = row1 : Me.Col1 = col1 : Me.Row2 = row2 : Me.Col2 = col2
        End Sub

        ''' <summary>The cell at a 1-based row and column inside this range.</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Range
            Get
                Dim r As Integer = Row1 + CInt(RowIndex) - 1
                Dim c As Integer = Col1 + CInt(ColumnIndex) - 1
                Return New Range(Owner, r, c, r, c)
            End Get
        End Property

        Private Function Cell(ByVal r As Integer, ByVal c As Integer, ByVal create As Boolean) As ICell
            Dim row As IRow = Owner.Sheet.GetRow(r)
            If row Is Nothing Then
                If Not create Then Return Nothing
                row = Owner.Sheet.CreateRow(r)
            End If
            Dim result As ICell = row.GetCell(c)
            If result Is Nothing AndAlso create Then result = row.CreateCell(c)
            Return result
        End Function

        Private Iterator Function AllCells() As IEnumerable(Of ICell)
            For r As Integer = Row1 To Row2
                For c As Integer = Col1 To Col2
                    Yield Cell(r, c, True)
                Next
            Next
        End Function

        Friend Shared Function ValueOf(ByVal cell As ICell) As Object
            If cell Is Nothing Then Return Nothing
            Dim type As CellType = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
            Select Case type
                Case CellType.Numeric : Return cell.NumericCellValue
                Case CellType.String : Return If(cell.StringCellValue = "", Nothing, cell.StringCellValue)
                Case CellType.Boolean : Return cell.BooleanCellValue
                ' Error results and blank cells both give Nothing here, while Excel reports an
                ' error cell's Value as an error code.
                Case Else : Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' Numbers come back as Double, text as String, an empty cell as Nothing; written text that
        ''' reads as a number is kept as a number, as Excel does, and Nothing or "" empties the cell.
        ''' </summary>
        Public Property Value As Object
            Get
                ' Only the top-left cell is read, even when the range is larger; Excel's Value for
                ' a multi-cell range gives a two-dimensional array.
                Return ValueOf(Cell(Row1, Col1, False))
            End Get
            Set(ByVal v As Object)
                For Each c As ICell In AllCells()
                    Dim number As Double
                    If v Is Nothing OrElse TypeOf v Is String AndAlso CStr(v) = "" Then
                        c.SetBlank()
                    ElseIf TypeOf v Is Boolean Then
                        c.SetCellValue(CBool(v))
                    ElseIf Not TypeOf v Is String Then
                        c.SetCellValue(Convert.ToDouble(v))
                    ElseIf Double.TryParse(CStr(v), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then
                        c.SetCellValue(number)
                    Else
                        c.SetCellValue(CStr(v))
                    End If
                Next
            End Set
        End Property

        ''' <summary>"=SUM(F49:U49)" and the like; the result is computed when the workbook is saved.</summary>
        Public Property Formula As Object
            Get
                Dim c As ICell = Cell(Row1, Col1, False)
                If c IsNot Nothing AndAlso c.CellType = CellType.Formula Then Return "=" & c.CellFormula
                Dim v As Object = ValueOf(c)
                Return If(v Is Nothing, "", v.ToString())
            End Get
            Set(ByVal v As Object)
                Dim text As String = CStr(v)
                If Not text.StartsWith("=") Then
                    Value = text
                    Return
                End If
                For Each c As ICell In AllCells()
                    c.SetCellFormula(text.Substring(1))
                Next
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Friend Sub SetFont(ByVal name As String)
            Dim style As ICellStyle = Owner.Parent.FontStyle(name)
            For Each c As ICell In AllCells()
                c.CellStyle = style
            Next
        End Sub

        Friend Function FontName() As String
            Dim c As ICell = Cell(Row1, Col1, False)
            If c Is Nothing Then Return Owner.Parent.Book.GetFontAt(0).FontName
            Return c.CellStyle.GetFont(Owner.Parent.Book).FontName
        End Function
    End Class

    Public Class Font
        Private ReadOnly Owner As Range

        Friend Sub New(ByVal owner As Range)
            Me.Owner = owner
        End Sub

        ''' <summary>Setting it gives every cell of the range that font.</summary>
        Public Property Name As Object
            Get
                Return Owner.FontName()
            End Get
            Set(ByVal v As Object)
                Owner.SetFont(CStr(v))
            End Set
        End Property
    End Class

    ''' <summary>The sheet's print setup; margins in points.</summary>
    Public Class PageSetup
        Private ReadOnly Sheet As ISheet

        Friend Sub New(ByVal owner As Worksheet)
            Sheet = owner.Sheet
        End Sub

        ''' <summary>False fits the sheet to the page; a number is a percentage.</summary>
        Public Property Zoom As Object
            Get
                If Sheet.FitToPage Then Return False
                Return CInt(Sheet.PrintSetup.Scale)
            End Get
            Set(ByVal v As Object)
                Sheet.FitToPage = TypeOf v Is Boolean AndAlso Not CBool(v)
                If Not Sheet.FitToPage Then Sheet.PrintSetup.Scale = CShort(v)
            End Set
        End Property

        Private Property Margin(ByVal type As MarginType) As Double
            Get
                Return Sheet.GetMargin(type) * 72.0
            End Get
            Set(ByVal points As Double)
                Sheet.SetMargin(type, points / 72.0)
            End Set
        End Property

        Public Property TopMargin As Double
            Get
                Return Margin(MarginType.TopMargin)
            End Get
            Set(ByVal v As Double)
                Margin(MarginType.TopMargin) = v
            End Set
        End Property

        Public Property BottomMargin As Double
            Get
                Return Margin(MarginType.BottomMargin)
            End Get
            Set(ByVal v As Double)
                Margin(MarginType.BottomMargin) = v
            End Set
        End Property

        Public Property LeftMargin As Double
            Get
                Return Margin(MarginType.LeftMargin)
            End Get
            Set(ByVal v As Double)
                Margin(MarginType.LeftMargin) = v
            End Set
        End Property

        Public Property RightMargin As Double
            Get
                Return Margin(MarginType.RightMargin)
            End Get
            Set(ByVal v As Double)
                Margin(MarginType.RightMargin) = v
            End Set
        End Property

        Public Property HeaderMargin As Double
            Get
                Return Margin(MarginType.HeaderMargin)
            End Get
            Set(ByVal v As Double)
                Margin(MarginType.HeaderMargin) = v
            End Set
        End Property

        Public Property FooterMargin As Double
            Get
                Return Margin(MarginType.FooterMargin)
            End Get
            Set(ByVal v As Double)
                Margin(MarginType.FooterMargin) = v
            End Set
        End Property
    End Class

End Namespace
