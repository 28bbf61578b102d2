' Stand-in for Microsoft.Office.Interop.Excel (Excel's COM interop assembly). It is not Excel: it holds only the members
' the program calls (Form_translates.SaveToExcel writes a sheet, Form_excelImport reads one) and hands them on to
' ClosedXML, which writes and reads real .xlsx files.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlSaveAsAccessMode
        xlExclusive = 3
        xlNoChange = 1
        xlShared = 2
    End Enum

    Public Interface _Application
        ReadOnly Property Workbooks As Workbooks
        Sub Quit()
    End Interface

    Public Class Application
        Implements _Application
        Private ReadOnly _books As New Workbooks()

        Public ReadOnly Property Workbooks As Workbooks Implements _Application.Workbooks
            Get
                Return _books
            End Get
        End Property

        ' Closes every workbook this application opened or added.
        Public Sub Quit() Implements _Application.Quit
            For Each b As Workbook In _books.Items
                b.Close()
            Next
            _books.Items.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Items As New List(Of Workbook)

        ' A new workbook with one empty sheet, as Excel makes it. Template is not used.
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim xl As New XLWorkbook()
            xl.Worksheets.Add("Sheet1")
            Dim b As New Workbook(xl)
            Items.Add(b)
            Return b
        End Function

        ' Opens an existing .xlsx; the further arguments of Excel's Open are not used.
        Public Function Open(Filename As String, Optional UpdateLinks As Object = Nothing, Optional [ReadOnly] As Object = Nothing) As Workbook
            Dim b As New Workbook(New XLWorkbook(Filename))
            Items.Add(b)
            Return b
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
    End Class

    Public Interface _Workbook
        ReadOnly Property ActiveSheet As Object
        ReadOnly Property Worksheets As Sheets
        Sub SaveAs(Optional Filename As Object = Nothing, Optional FileFormat As Object = Nothing, Optional Password As Object = Nothing,
                   Optional WriteResPassword As Object = Nothing, Optional ReadOnlyRecommended As Object = Nothing,
                   Optional CreateBackup As Object = Nothing, Optional AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                   Optional ConflictResolution As Object = Nothing, Optional AddToMru As Object = Nothing,
                   Optional TextCodepage As Object = Nothing, Optional TextVisualLayout As Object = Nothing, Optional Local As Object = Nothing)
        Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing, Optional RouteWorkbook As Object = Nothing)
    End Interface

    Public Class Workbook
        Implements _Workbook
        Friend ReadOnly Xl As XLWorkbook
        Private ReadOnly _sheets As Sheets

        Friend Sub New(xl As XLWorkbook)
            Me.Xl = xl
            _sheets = New Sheets(xl)
        End Sub

        Public ReadOnly Property ActiveSheet As Object Implements _Workbook.ActiveSheet
            Get
                Return _sheets(1)
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets Implements _Workbook.Worksheets
            Get
                Return _sheets
            End Get
        End Property

        ' Writes the workbook as .xlsx to Filename; the other arguments are not used.
        Public Sub SaveAs(Optional Filename As Object = Nothing, Optional FileFormat As Object = Nothing, Optional Password As Object = Nothing,
                          Optional WriteResPassword As Object = Nothing, Optional ReadOnlyRecommended As Object = Nothing,
                          Optional CreateBackup As Object = Nothing, Optional AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                          Optional ConflictResolution As Object = Nothing, Optional AddToMru As Object = Nothing,
                          Optional TextCodepage As Object = Nothing, Optional TextVisualLayout As Object = Nothing, Optional Local As Object = Nothing) Implements _Workbook.SaveAs
            Xl.SaveAs(CStr(Filename))
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing, Optional RouteWorkbook As Object = Nothing) Implements _Workbook.Close
            Xl.Dispose()
        End Sub
    End Class

    ' The workbook's sheets, numbered from 1 or named.
    Public Class Sheets
        Private ReadOnly _xl As XLWorkbook

        Friend Sub New(xl As XLWorkbook)
            _xl = xl
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                If TypeOf Index Is String Then Return New Worksheet(_xl.Worksheet(CStr(Index)))
                Return New Worksheet(_xl.Worksheet(CInt(Index)))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _xl.Worksheets.Count
            End Get
        End Property
    End Class

    Public Interface _Worksheet
        Property Name As String
        ReadOnly Property Cells As Range
        ReadOnly Property UsedRange As Range
    End Interface

    Public Class Worksheet
        Implements _Worksheet
        Friend ReadOnly Xl As IXLWorksheet

        Friend Sub New(xl As IXLWorksheet)
            Me.Xl = xl
        End Sub

        Public Property Name As String Implements _Worksheet.Name
            Get
                Return Xl.Name
            End Get
            Set(value As String)
                Xl.Name = value
            End Set
        End Property

        Public ReadOnly Property Cells As Range Implements _Worksheet.Cells
            Get
                Return New Range(Xl, 1, 1, 1048576, 16384, 0)
            End Get
        End Property

        ' From A1 to the last cell in use, as Excel's UsedRange for a sheet written from A1.
        Public ReadOnly Property UsedRange As Range Implements _Worksheet.UsedRange
            Get
                Dim last = Xl.LastCellUsed()
                If last Is Nothing Then Return New Range(Xl, 1, 1, 1, 1, 0)
                Return New Range(Xl, 1, 1, last.Address.RowNumber, last.Address.ColumnNumber, 0)
            End Get
        End Property
    End Class

    ' A block of cells from (r1, c1) to (r2, c2). Cells(row, col) reads or sets one cell; Rows.Count and Columns.Count
    ' count rows or columns; Value reads or sets the first cell.
    Public Class Range
        Private ReadOnly _ws As IXLWorksheet
        Private ReadOnly _r1, _c1, _r2, _c2, _countBy As Integer

        Friend Sub New(ws As IXLWorksheet, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer, countBy As Integer)
            _ws = ws : _r1 = r1 : _c1 = c1 : _r2 = r2 : _c2 = c2 : _countBy = countBy
        End Sub

        ' Get gives the cell as a Range; Set puts a value into the cell.
        Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                Dim r = _r1 + CInt(RowIndex) - 1
                Dim c = _c1 + CInt(If(ColumnIndex, 1)) - 1
                Return New Range(_ws, r, c, r, c, 0)
            End Get
            Set(value As Object)
                DirectCast(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(_ws, _r1, _c1, _r2, _c2, 1)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(_ws, _r1, _c1, _r2, _c2, 2)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                If _countBy = 1 Then Return _r2 - _r1 + 1
                If _countBy = 2 Then Return _c2 - _c1 + 1
                Return (_r2 - _r1 + 1) * (_c2 - _c1 + 1)
            End Get
        End Property

        ' Text as String, numbers as Double, dates as Date, booleans as Boolean, an empty cell as Nothing.
        Public Property Value As Object
            Get
                Dim v = _ws.Cell(_r1, _c1).Value
                Select Case v.Type
                    Case XLDataType.Blank : Return Nothing
                    Case XLDataType.Number : Return v.GetNumber()
                    Case XLDataType.Boolean : Return v.GetBoolean()
                    Case XLDataType.DateTime : Return v.GetDateTime()
                    Case Else : Return v.ToString()
                End Select
            End Get
            Set(value As Object)
                If TypeOf value Is Range Then value = DirectCast(value, Range).Value
                _ws.Cell(_r1, _c1).Value = XLCellValue.FromObject(value)
            End Set
        End Property

        Public Property Value2 As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = value
            End Set
        End Property
    End Class

End Namespace
