' A stand-in for Excel's interop (Microsoft.Office.Interop.Excel), over ClosedXML 0.95.4.
' There is no Excel and no COM here: workbooks are read and written as .xlsx files by
' ClosedXML, and Visible, DisplayAlerts, Quit and the separators are plain state.
Imports System.Globalization
Imports ClosedXML.Excel

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlDirection
        xlDown = -4121
        xlToLeft = -4159
        xlToRight = -4161
        xlUp = -4162
    End Enum

    Public Enum XlFileFormat
        xlOpenXMLWorkbook = 51
    End Enum

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public Property UseSystemSeparators As Boolean = True
        ''' <summary>
        ''' Fixed at a comma here; in Excel this value comes from the system settings.
        ''' </summary>
        Public Property DecimalSeparator As String = ","
        Public Property ThousandsSeparator As String = " "
        Public ReadOnly Property Workbooks As Workbooks
        Public Property ActiveWorkbook As Workbook

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return ActiveWorkbook.Worksheets
            End Get
        End Property

        Public Sub Save()
            ActiveWorkbook.Save()
        End Sub

        Public Sub SaveWorkspace(Optional Filename As Object = Nothing)
        End Sub

        ''' <summary>
        ''' Returns at once here; Excel waits until asynchronous queries have finished.
        ''' </summary>
        Public Sub CalculateUntilAsyncQueriesDone()
        End Sub

        ''' <summary>
        ''' Closes every open workbook without saving and never prompts, whatever DisplayAlerts
        ''' holds; Excel with alerts on asks about unsaved changes.
        ''' </summary>
        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly app As Application
        Private ReadOnly opened As New List(Of Workbook)

        Friend Sub New(app As Application)
            Me.app = app
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return app
            End Get
        End Property

        ' A .csv opens as Excel opens it: one cell per comma-separated field, numbers as Double.
        Public Function Open(Filename As String) As Workbook
            Dim xl As XLWorkbook
            If System.IO.Path.GetExtension(Filename).ToLower() = ".csv" Then
                xl = New XLWorkbook()
                Dim name = System.IO.Path.GetFileNameWithoutExtension(Filename)
                Dim ws = xl.Worksheets.Add(Left(name, 31))
                Using p As New FileIO.TextFieldParser(Filename)
                    p.SetDelimiters(",")
                    Dim r = 1
                    While Not p.EndOfData
                        Dim fields = p.ReadFields()
                        For c = 1 To fields.Length
                            Dim d As Double
                            ' Each field becomes a number or text, so a date-like field stays text
                            ' here, where Excel turns it into a date.
                            If Double.TryParse(fields(c - 1), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then
                                ws.Cell(r, c).SetValue(d)
                            ElseIf fields(c - 1) <> "" Then
                                ws.Cell(r, c).SetValue(fields(c - 1))
                            End If
                        Next
                        r += 1
                    End While
                End Using
            Else
                xl = New XLWorkbook(Filename)
            End If
            Return Activate(New Workbook(app, xl, Filename))
        End Function

        Public Function Add() As Workbook
            Dim xl As New XLWorkbook()
            xl.Worksheets.Add("Feuil1")
            Return Activate(New Workbook(app, xl, Nothing))
        End Function

        Public Sub Close()
            For Each wb In opened.ToList()
                wb.Close()
            Next
        End Sub

        Private Function Activate(wb As Workbook) As Workbook
            opened.Add(wb)
            app.ActiveWorkbook = wb
            Return wb
        End Function

        Friend Sub Remove(wb As Workbook)
            opened.Remove(wb)
            If app.ActiveWorkbook Is wb Then app.ActiveWorkbook = opened.LastOrDefault()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly app As Application
        Private ReadOnly xl As XLWorkbook
        Private path As String

        Friend Sub New(app As Application, xl As XLWorkbook, path As String)
            Me.app = app
            Me.xl = xl
            Me.path = path
        End Sub

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return New Sheets(xl)
            End Get
        End Property

        Public Sub Save()
            xl.SaveAs(path)
        End Sub

        Public Sub SaveAs(Filename As Object, Optional FileFormat As Object = Nothing, Optional Password As Object = Nothing,
                          Optional WriteResPassword As Object = Nothing, Optional ReadOnlyRecommended As Object = Nothing,
                          Optional CreateBackup As Object = Nothing, Optional AccessMode As Object = Nothing,
                          Optional ConflictResolution As Object = Nothing, Optional AddToMru As Object = Nothing,
                          Optional TextCodepage As Object = Nothing)
            path = CStr(Filename)
            xl.SaveAs(path)
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing)
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) Then Save()
            app.Workbooks.Remove(Me)
            xl.Dispose()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly xl As XLWorkbook

        Friend Sub New(xl As XLWorkbook)
            Me.xl = xl
        End Sub

        ' Returns Object, as the interop does, so that calls on it are late-bound.
        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                If TypeOf Index Is String Then Return New Worksheet(xl.Worksheet(CStr(Index)))
                Return New Worksheet(xl.Worksheet(CInt(Index)))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly ws As IXLWorksheet

        Friend Sub New(ws As IXLWorksheet)
            Me.ws = ws
        End Sub

        Public Property Name As String
            Get
                Return ws.Name
            End Get
            Set(value As String)
                ws.Name = value
            End Set
        End Property

        ' From the first used cell to the last, as Excel counts it; A1 on an empty sheet.
        Public ReadOnly Property UsedRange As Range
            Get
                ' ClosedXML's RangeUsed counts only cells with contents, while Excel's UsedRange
                ' also takes in cells that carry only formatting, so row counts can come out
                ' smaller here.
                Return New Range(If(ws.RangeUsed(), ws.Range("A1")))
            End Get
        End Property

        Public ReadOnly Property Range(Cell1 As Object) As Range
            Get
                Return New Range(ws.Range(CStr(Cell1)))
            End Get
        End Property

        Public ReadOnly Property Cells(RowIndex As Object, ColumnIndex As Object) As Range
            Get
                ' Both indexes go through CInt, so a column letter such as "B", which Excel
                ' accepts, throws here.
                Return New Range(ws.Range(CInt(RowIndex), CInt(ColumnIndex), CInt(RowIndex), CInt(ColumnIndex)))
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(ws.AsRange(), "rows")
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly rng As IXLRange
        Private ReadOnly countBy As String

        Friend Sub New(rng As IXLRange, Optional countBy As String = "cells")
            Me.rng = rng
            Me.countBy = countBy
        End Sub

        ' What Excel gives: Double, String, Date or Boolean; Nothing for an empty cell. A formula is
        ' worked out by ClosedXML, or gives the value stored in the file when ClosedXML can't.
        Public ReadOnly Property Value As Object
            Get
                ' Only the top-left cell is read; Excel gives a two-dimensional array for a range
                ' of several cells.
                Dim c = rng.FirstCell()
                If c.HasFormula Then
                    Try
                        Return c.Value
                    Catch ex As Exception
                        Return c.CachedValue
                    End Try
                End If
                If c.IsEmpty() Then Return Nothing
                Return c.Value
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(rng, "rows")
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(rng, "columns")
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                If countBy = "rows" Then Return rng.RowCount()
                If countBy = "columns" Then Return rng.ColumnCount()
                Return rng.RowCount() * rng.ColumnCount()
            End Get
        End Property

        ' Relative to the range's top-left cell, as in Excel.
        Public ReadOnly Property Cells(RowIndex As Object, ColumnIndex As Object) As Range
            Get
                Dim r = rng.RangeAddress.FirstAddress.RowNumber + CInt(RowIndex) - 1
                Dim c = rng.RangeAddress.FirstAddress.ColumnNumber + CInt(ColumnIndex) - 1
                Return New Range(rng.Worksheet.Range(r, c, r, c))
            End Get
        End Property

        Public ReadOnly Property Row As Integer
            Get
                Return rng.RangeAddress.FirstAddress.RowNumber
            End Get
        End Property

        ' Only xlUp: up to the top of the filled block, or to the next filled cell above (row 1 if none).
        Public Function [End](Direction As XlDirection) As Range
            If Direction <> XlDirection.xlUp Then Throw New NotSupportedException("End: seul xlUp est pris en charge")
            Dim c = rng.RangeAddress.FirstAddress.ColumnNumber
            Dim r = Row
            Dim filled As New HashSet(Of Integer)(rng.Worksheet.Column(c).CellsUsed().Select(Function(x) x.Address.RowNumber))
            If filled.Contains(r) AndAlso filled.Contains(r - 1) Then
                Do While filled.Contains(r - 1)
                    r -= 1
                Loop
            Else
                r = filled.Where(Function(x) x < r).DefaultIfEmpty(1).Max()
            End If
            Return New Range(rng.Worksheet.Range(r, c, r, c))
        End Function
    End Class

End Namespace
