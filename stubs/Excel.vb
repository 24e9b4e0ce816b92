' A plain stand-in for the Microsoft Excel interop API (Microsoft.Office.Interop.Excel), which
' cannot be had on this machine because there is no Microsoft Office. It holds only the members
' the program calls.
'
' The cells keep the values written to them. Workbook.SaveAs(path) writes the cells of the
' workbook's worksheet to that file as plain text, whatever its extension or file format: one line
' for each row from row 1 to the last used row (an unused row gives an empty line), and in each line
' the cells from column 1 to the last used cell of that row, separated by tabs. Values are written
' as given, converted with Convert.ToString (Nothing and DBNull give empty text), so a leading
' apostrophe stays and NumberFormat is not applied. Formatting values are only kept on the Range
' object they were set on; AutoFit, Visible and UserControl have no effect.

Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlVAlign
        xlVAlignCenter = -4108
    End Enum

    Public Enum XlHAlign
        xlHAlignCenter = -4108
    End Enum

    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum

    Public Enum XlBorderWeight
        xlThin = 2
        xlThick = 4
    End Enum

    Public Enum XlFileFormat
        xlExcel8 = 56
    End Enum

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()
        Public Property Visible As Boolean
        Public Property UserControl As Boolean
        ' The stand-in answers as a current Excel, which saves .xlsx unless told another format.
        Public ReadOnly Property Version As String = "16.0"
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook()
        End Function
    End Class

    ' A new workbook has one worksheet.
    Public Class Workbook
        Private ReadOnly m_Sheet As New Worksheet()

        ' Worksheets(1) is the only worksheet; any other index throws.
        Public ReadOnly Property Worksheets(Index As Integer) As Worksheet
            Get
                If Index <> 1 Then Throw New ArgumentOutOfRangeException("Index")
                Return m_Sheet
            End Get
        End Property

        Public Sub SaveAs(Filename As String, Optional FileFormat As XlFileFormat = Nothing)
            File.WriteAllText(Filename, m_Sheet.ToText())
        End Sub
    End Class

    Public Class Worksheet
        Friend Const MaxRows As Integer = 1048576
        Friend Const MaxColumns As Integer = 16384

        ' The cell values by row number, then by column number.
        Private ReadOnly m_Values As New Dictionary(Of Integer, Dictionary(Of Integer, Object))()

        ' All the cells of the sheet, so Cells(r, c) is the cell in row r, column c.
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, MaxRows, MaxColumns)
            End Get
        End Property

        ' The block of cells from Cell1 to Cell2 (or Cell1 alone).
        Public Function Range(Cell1 As Range, Optional Cell2 As Range = Nothing) As Range
            If Cell2 Is Nothing Then Cell2 = Cell1
            Return New Range(Me, Math.Min(Cell1.Row, Cell2.Row), Math.Min(Cell1.Column, Cell2.Column),
                             Math.Max(Cell1.LastRow, Cell2.LastRow), Math.Max(Cell1.LastColumn, Cell2.LastColumn))
        End Function

        Friend Function GetValue(row As Integer, column As Integer) As Object
            Dim rowValues As Dictionary(Of Integer, Object) = Nothing
            Dim value As Object = Nothing
            If m_Values.TryGetValue(row, rowValues) Then rowValues.TryGetValue(column, value)
            Return value
        End Function

        Friend Sub SetValue(row As Integer, column As Integer, value As Object)
            If Not m_Values.ContainsKey(row) Then m_Values(row) = New Dictionary(Of Integer, Object)()
            m_Values(row)(column) = value
        End Sub

        Friend Function ToText() As String
            Dim lastRow As Integer = 0
            For Each row As Integer In m_Values.Keys
                lastRow = Math.Max(lastRow, row)
            Next

            Dim text As New StringBuilder()
            For row As Integer = 1 To lastRow
                Dim rowValues As Dictionary(Of Integer, Object) = Nothing
                If m_Values.TryGetValue(row, rowValues) Then
                    Dim lastColumn As Integer = 0
                    For Each column As Integer In rowValues.Keys
                        lastColumn = Math.Max(lastColumn, column)
                    Next
                    For column As Integer = 1 To lastColumn
                        If column > 1 Then text.Append(vbTab)
                        text.Append(Convert.ToString(GetValue(row, column)))
                    Next
                End If
                text.AppendLine()
            Next
            Return text.ToString()
        End Function
    End Class

    ' A block of cells, from (Row, Column) to (LastRow, LastColumn).
    Public Class Range
        Private ReadOnly m_Sheet As Worksheet
        Friend ReadOnly Row As Integer
        Friend ReadOnly Column As Integer
        Friend ReadOnly LastRow As Integer
        Friend ReadOnly LastColumn As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer, lastRow As Integer, lastColumn As Integer)
            m_Sheet = sheet
            Me.Row = row
            Me.Column = column
            Me.LastRow = lastRow
            Me.LastColumn = lastColumn
        End Sub

        ' The cell RowIndex rows and ColumnIndex columns into the block, counting from 1, as a
        ' Range. Setting it sets that cell's value, as Cells(r, c) = value does in Excel.
        Default Public Property Item(RowIndex As Integer, ColumnIndex As Integer) As Object
            Get
                Return CellAt(RowIndex, ColumnIndex)
            End Get
            Set(value As Object)
                CellAt(RowIndex, ColumnIndex).Value = value
            End Set
        End Property

        ' The value of the block's first cell.
        Public Property Value As Object
            Get
                Return m_Sheet.GetValue(Row, Column)
            End Get
            Set(value As Object)
                m_Sheet.SetValue(Row, Column, value)
            End Set
        End Property

        Public Property NumberFormat As String
        Public Property VerticalAlignment As XlVAlign
        Public Property HorizontalAlignment As XlHAlign
        Public ReadOnly Property Font As New Font()
        Public ReadOnly Property Borders As New Borders()

        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(m_Sheet, 1, Column, Worksheet.MaxRows, LastColumn)
            End Get
        End Property

        Public ReadOnly Property EntireRow As Range
            Get
                Return New Range(m_Sheet, Row, 1, LastRow, Worksheet.MaxColumns)
            End Get
        End Property

        Public Sub AutoFit()
        End Sub

        Private Function CellAt(rowIndex As Integer, columnIndex As Integer) As Range
            Dim cellRow As Integer = Row + rowIndex - 1
            Dim cellColumn As Integer = Column + columnIndex - 1
            If cellRow < 1 OrElse cellRow > Worksheet.MaxRows Then Throw New ArgumentOutOfRangeException("RowIndex")
            If cellColumn < 1 OrElse cellColumn > Worksheet.MaxColumns Then Throw New ArgumentOutOfRangeException("ColumnIndex")
            Return New Range(m_Sheet, cellRow, cellColumn, cellRow, cellColumn)
        End Function
    End Class

    Public Class Font
        Public Property Bold As Boolean
        Public Property Size As Double
    End Class

    Public Class Borders
        Public Property LineStyle As XlLineStyle
        Public Property Weight As XlBorderWeight
    End Class

End Namespace
