' Stand-in for Microsoft Excel's automation object "Excel.Application" (CreateObject, late bound),
' with only the members that DyeUsageCount, DyeUsageList and ProcessFrm.xlsprt call. A real
' workbook is kept through ClosedXML. A shown (Visible) workbook is saved when the program goes idle,
' and Save/PrintPreview save at once; every save writes "Excel: <path>" to the console and Trace.
' New workbooks are saved as Book_<time>.xlsx in the temp folder, opened ones to their own file.
Imports ClosedXML.Excel

<Runtime.InteropServices.ProgId("Excel.Application")>
Public Class Application
    Shared _last As String, pending As Application, hooked As Boolean
    Public Workbooks As New Workbooks(Me)
    Public ActiveWorkbook As Workbook
    Public Selection As Range

    ''' <summary>Path of the last saved workbook; a shown workbook not yet saved is saved first.</summary>
    Public Shared ReadOnly Property LastFile As String
        Get
            Flush(Nothing, Nothing)
            Return _last
        End Get
    End Property

    Friend Shared Sub Saved(wb As Workbook)
        _last = wb.Path
        If pending IsNot Nothing AndAlso pending.ActiveWorkbook Is wb Then pending = Nothing
        Console.WriteLine("Excel: " & wb.Path)
        Trace.WriteLine("Excel: " & wb.Path)
    End Sub

    Shared Sub Flush(sender As Object, e As EventArgs)
        If pending IsNot Nothing AndAlso pending.ActiveWorkbook IsNot Nothing Then pending.ActiveWorkbook.Save()
    End Sub

    Public WriteOnly Property Visible As Boolean
        Set(value As Boolean)
            If Not value Then Return
            pending = Me
            If Not hooked Then AddHandler System.Windows.Forms.Application.Idle, AddressOf Flush
            hooked = True
        End Set
    End Property

    ReadOnly Property Sheet As Worksheet
        Get
            Return ActiveWorkbook.Worksheets()
        End Get
    End Property

    Public WriteOnly Property Cells(row As Integer, col As Integer) As Object
        Set(value As Object)
            Sheet.Cells(row, col) = value
        End Set
    End Property

    Public Property Range(address As String) As Object
        Get
            Return Sheet.Range(address)
        End Get
        Set(value As Object)
            Sheet.Range(address) = value
        End Set
    End Property

    Public ReadOnly Property Columns(address As String) As Range
        Get
            Return Sheet.Range(address)
        End Get
    End Property

    Public ReadOnly Property Rows(address As String) As Range
        Get
            Return Sheet.Range(address)
        End Get
    End Property
End Class

Public Class Workbooks
    ReadOnly App As Application
    Shared count As Integer

    Friend Sub New(app As Application)
        Me.App = app
    End Sub

    Public Function Add() As Workbook
        count += 1
        Dim wb As New XLWorkbook
        wb.AddWorksheet("Sheet1")
        Dim f = IO.Path.Combine(IO.Path.GetTempPath, "Book_" & Now.ToString("yyyyMMddHHmmssfff") & "_" & count & ".xlsx")
        App.ActiveWorkbook = New Workbook(App, wb, f)
        Return App.ActiveWorkbook
    End Function

    Public Function Open(fileName As String) As Workbook
        fileName = IO.Path.GetFullPath(fileName.Replace("\"c, IO.Path.DirectorySeparatorChar))
        App.ActiveWorkbook = New Workbook(App, New XLWorkbook(fileName), fileName)
        Return App.ActiveWorkbook
    End Function
End Class

Public Class Workbook
    Friend ReadOnly App As Application, Book As XLWorkbook, Path As String

    Friend Sub New(app As Application, book As XLWorkbook, path As String)
        Me.App = app
        Me.Book = book
        Me.Path = path
    End Sub

    ''' <summary>A sheet by name or number; without one the first sheet.</summary>
    Public ReadOnly Property Worksheets(Optional index As Object = 1) As Worksheet
        Get
            Return New Worksheet(Me, If(TypeOf index Is String, Book.Worksheet(CStr(index)), Book.Worksheet(CInt(index))))
        End Get
    End Property

    Public Sub Save()
        Book.SaveAs(Path)
        Application.Saved(Me)
    End Sub
End Class

Public Class Worksheet
    Friend ReadOnly Book As Workbook, Sheet As IXLWorksheet

    Friend Sub New(book As Workbook, sheet As IXLWorksheet)
        Me.Book = book
        Me.Sheet = sheet
    End Sub

    Public Property Cells(row As Integer, col As Integer) As Object
        Get
            Return New Range(Me, Sheet.Cell(row, col).Address.ToStringRelative())
        End Get
        Set(value As Object)
            Excel.Range.Put(Sheet.Cell(row, col), value)
        End Set
    End Property

    Public Property Range(address As String) As Object
        Get
            Return New Range(Me, address)
        End Get
        Set(value As Object)
            For Each c In Sheet.Range(address).Cells()
                Excel.Range.Put(c, value)
            Next
        End Set
    End Property

    ''' <summary>Shows the sheet as it will print: here the workbook is saved and its path reported.</summary>
    Public Sub PrintPreview()
        Book.Save()
    End Sub
End Class

''' <summary>A cell range by address ("A1:H5", "A:H", "1:1") or by a defined name.</summary>
Public Class Range
    ReadOnly Ws As Worksheet, Address As String

    Friend Sub New(ws As Worksheet, address As String)
        Me.Ws = ws
        Me.Address = address
    End Sub

    ReadOnly Property Rng As IXLRange
        Get
            Return Ws.Sheet.Range(Address)
        End Get
    End Property

    ''' <summary>Writes a value as Excel takes it: "=..." is a formula, text that reads as a number or date becomes one.</summary>
    Friend Shared Sub Put(c As IXLCell, v As Object)
        Dim d As Double, t As Date
        If v Is Nothing OrElse IsDBNull(v) OrElse v.Equals("") Then
            c.Value = Blank.Value
        ElseIf TypeOf v Is String AndAlso v.StartsWith("=") Then
            c.FormulaA1 = v
        ElseIf TypeOf v Is String AndAlso Double.TryParse(v, d) Then
            c.Value = d
        ElseIf TypeOf v Is String AndAlso Date.TryParse(v, t) Then
            c.Value = t
        ElseIf TypeOf v Is String Then
            c.Value = CStr(v)
        ElseIf TypeOf v Is Date Then
            c.Value = CDate(v)
        ElseIf TypeOf v Is Boolean Then
            c.Value = CBool(v)
        Else
            c.Value = CDbl(v)
        End If
    End Sub

    Public WriteOnly Property Value As Object
        Set(value As Object)
            Ws.Range(Address) = value
        End Set
    End Property

    Public ReadOnly Property Borders As Borders
        Get
            Return New Borders(Rng)
        End Get
    End Property

    Public WriteOnly Property HorizontalAlignment As Integer
        Set(value As Integer)
            ' 3 (or -4108, xlCenter) centres; anything else is left to the general alignment.
            Rng.Style.Alignment.Horizontal = If(value = 3 Or value = -4108, XLAlignmentHorizontalValues.Center, XLAlignmentHorizontalValues.General)
        End Set
    End Property

    ''' <summary>Set on whole columns ("A:A"), where the column carries the format.</summary>
    Public WriteOnly Property NumberFormatLocal As String
        Set(value As String)
            Ws.Sheet.Columns(Address).Style.NumberFormat.Format = value
        End Set
    End Property

    Public ReadOnly Property EntireColumn As Range
        Get
            Dim a = Rng.RangeAddress
            Return New Range(Ws, a.FirstAddress.ColumnLetter & ":" & a.LastAddress.ColumnLetter)
        End Get
    End Property

    Public Sub AutoFit()
        Dim a = Rng.RangeAddress
        Ws.Sheet.Columns(a.FirstAddress.ColumnNumber, a.LastAddress.ColumnNumber).AdjustToContents()
    End Sub

    Public Sub Merge()
        Rng.Merge()
    End Sub

    Public Sub [Select]()
        Ws.Book.App.Selection = Me
    End Sub

    ''' <summary>Inserts as many whole rows above this range as it has (callers select whole rows).</summary>
    Public Sub Insert()
        Ws.Sheet.Row(Rng.FirstRow.RowNumber).InsertRowsAbove(Rng.RowCount)
    End Sub
End Class

Public Class Borders
    ReadOnly Rng As IXLRange

    Friend Sub New(rng As IXLRange)
        Me.Rng = rng
    End Sub

    ''' <summary>1 (xlContinuous) draws thin lines around and inside the range; other values clear them.</summary>
    Public WriteOnly Property LineStyle As Integer
        Set(value As Integer)
            Dim s = If(value = 1, XLBorderStyleValues.Thin, XLBorderStyleValues.None)
            Rng.Style.Border.OutsideBorder = s
            Rng.Style.Border.InsideBorder = s
        End Set
    End Property
End Class
