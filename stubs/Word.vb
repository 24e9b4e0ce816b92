' A plain stand-in for the Microsoft Word interop API (Microsoft.Office.Interop.Word), which
' cannot be had on this machine because there is no Microsoft Office. It holds only the members
' the program calls.
'
' A document keeps its body in order: paragraphs, tables and page breaks; a new document has one
' empty paragraph. The selection is either in the body, at its end, or in a table cell.
' Cell(r, c).Select() selects that whole cell, and the next TypeText (or setting Text) replaces
' the cell's text; later typing appends to it. In the body, typed text is appended to the last
' paragraph (a new one is started after a table or page break), TypeParagraph starts a new
' paragraph and InsertBreak adds a page break. Tables.Add appends the table at the end of the
' body, wherever the given range is. The selection leaves a table, back to the end of the body,
' when MoveDown goes past its last row or MoveRight is used in its last cell; MoveLeft and
' MoveEnd change nothing.
'
' Document.Save() writes the document to "<Name>.txt" in the current directory, where Name is
' "DocumentN" for the Nth document added with Documents.Add to that Application ("Document1"
' for one made with New Document()). Each paragraph is one line, each table row is one line with
' the cells separated by tabs, and each page break is a line holding only a form feed (Chr(12)).
' Pictures are not written; AddPicture gives a 200 x 100 point shape. Formatting values are only
' stored; Visible has no effect.

Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Namespace Microsoft.Office.Interop.Word

    Public Enum WdUnits
        wdCharacter = 1
        wdLine = 5
    End Enum

    Public Enum WdDefaultTableBehavior
        wdWord9TableBehavior = 1
    End Enum

    Public Enum WdAutoFitBehavior
        wdAutoFitWindow = 2
    End Enum

    Public Enum WdColor
        wdColorAutomatic = -16777216
    End Enum

    Public Enum WdParagraphAlignment
        wdAlignParagraphCenter = 1
    End Enum

    Public Enum WdBreakType
        wdPageBreak = 7
    End Enum

    Public Class Application
        Public ReadOnly Property Documents As Documents
        Public ReadOnly Property Selection As Selection
        Public Property Visible As Boolean

        Public Sub New()
            Documents = New Documents(Me)
            Selection = New Selection(Me)
        End Sub

        ' The document added last.
        Public ReadOnly Property ActiveDocument As Document
            Get
                Return Documents.Last
            End Get
        End Property

        Public Function InchesToPoints(Inches As Single) As Single
            Return Inches * 72
        End Function

        ' Screen pixels at 96 per inch.
        Public Function PixelsToPoints(Pixels As Single, Optional fVertical As Boolean = False) As Single
            Return Pixels * 72 / 96
        End Function
    End Class

    Public Class Documents
        Private ReadOnly m_Application As Application
        Private m_Count As Integer
        Friend Last As Document

        Friend Sub New(application As Application)
            m_Application = application
        End Sub

        Public Function Add() As Document
            m_Count += 1
            Last = New Document("Document" & m_Count, m_Application)
            Return Last
        End Function
    End Class

    Public Class Document
        ' The body in order: a StringBuilder for each paragraph, a Table for each table and the
        ' String vbFormFeed for each page break.
        Private ReadOnly m_Content As New List(Of Object) From {New StringBuilder()}
        Friend ReadOnly Application As Application

        Public ReadOnly Property Name As String
        Public ReadOnly Property Tables As New Tables(Me)

        Public Sub New()
            Me.New("Document1", Nothing)
        End Sub

        Friend Sub New(name As String, application As Application)
            Me.Name = name
            Me.Application = application
        End Sub

        Public Sub Save()
            Dim text As New StringBuilder()
            For Each block As Object In m_Content
                If TypeOf block Is Table Then
                    text.Append(DirectCast(block, Table).ToText())
                Else
                    text.AppendLine(block.ToString())
                End If
            Next
            File.WriteAllText(Path.Combine(Environment.CurrentDirectory, Name & ".txt"), text.ToString())
        End Sub

        Friend Sub AddBlock(block As Object)
            m_Content.Add(block)
        End Sub

        ' The last paragraph, started anew when the body ends with a table or page break.
        Friend Function LastParagraph() As StringBuilder
            If Not TypeOf m_Content(m_Content.Count - 1) Is StringBuilder Then m_Content.Add(New StringBuilder())
            Return DirectCast(m_Content(m_Content.Count - 1), StringBuilder)
        End Function
    End Class

    Public Class Tables
        Private ReadOnly m_Document As Document
        Private ReadOnly m_Tables As New List(Of Table)()

        Friend Sub New(document As Document)
            m_Document = document
        End Sub

        Default Public ReadOnly Property Item(Index As Integer) As Table
            Get
                Return m_Tables(Index - 1)
            End Get
        End Property

        Public Function Add(Range As Range, NumRows As Integer, NumColumns As Integer,
                            DefaultTableBehavior As WdDefaultTableBehavior, AutoFitBehavior As WdAutoFitBehavior) As Table
            Dim table As New Table(m_Document, NumRows, NumColumns)
            m_Tables.Add(table)
            m_Document.AddBlock(table)
            Return table
        End Function
    End Class

    Public Class Table
        Friend ReadOnly Document As Document
        Private ReadOnly m_Text(,) As String
        Private ReadOnly m_Rows() As Row
        Private ReadOnly m_Columns() As Column

        Friend Sub New(document As Document, rowCount As Integer, columnCount As Integer)
            Me.Document = document
            ReDim m_Text(rowCount - 1, columnCount - 1)
            ReDim m_Rows(rowCount - 1)
            ReDim m_Columns(columnCount - 1)
            For r As Integer = 0 To rowCount - 1
                m_Rows(r) = New Row()
            Next
            For c As Integer = 0 To columnCount - 1
                m_Columns(c) = New Column(Me, c + 1)
            Next
        End Sub

        Friend ReadOnly Property RowCount As Integer
            Get
                Return m_Rows.Length
            End Get
        End Property

        Friend ReadOnly Property ColumnCount As Integer
            Get
                Return m_Columns.Length
            End Get
        End Property

        Public ReadOnly Property Rows(Index As Integer) As Row
            Get
                Return m_Rows(Index - 1)
            End Get
        End Property

        Public ReadOnly Property Columns(Index As Integer) As Column
            Get
                Return m_Columns(Index - 1)
            End Get
        End Property

        Public Function Cell(RowIndex As Integer, ColumnIndex As Integer) As Cell
            If RowIndex < 1 OrElse RowIndex > RowCount Then Throw New ArgumentOutOfRangeException("RowIndex")
            If ColumnIndex < 1 OrElse ColumnIndex > ColumnCount Then Throw New ArgumentOutOfRangeException("ColumnIndex")
            Return New Cell(Me, RowIndex, ColumnIndex)
        End Function

        Friend Property Text(rowIndex As Integer, columnIndex As Integer) As String
            Get
                Return m_Text(rowIndex - 1, columnIndex - 1)
            End Get
            Set(value As String)
                m_Text(rowIndex - 1, columnIndex - 1) = value
            End Set
        End Property

        Friend Function ToText() As String
            Dim text As New StringBuilder()
            For r As Integer = 1 To RowCount
                For c As Integer = 1 To ColumnCount
                    If c > 1 Then text.Append(vbTab)
                    text.Append(Me.Text(r, c))
                Next
                text.AppendLine()
            Next
            Return text.ToString()
        End Function
    End Class

    Public Class Cell
        Private ReadOnly m_Table As Table
        Private ReadOnly m_Row As Integer
        Private ReadOnly m_Column As Integer

        Friend Sub New(table As Table, rowIndex As Integer, columnIndex As Integer)
            m_Table = table
            m_Row = rowIndex
            m_Column = columnIndex
        End Sub

        Public Sub [Select]()
            If m_Table.Document.Application IsNot Nothing Then m_Table.Document.Application.Selection.SelectCell(m_Table, m_Row, m_Column)
        End Sub
    End Class

    Public Class Row
        Public ReadOnly Property Range As New Range()
    End Class

    Public Class Column
        Private ReadOnly m_Table As Table
        Private ReadOnly m_Index As Integer

        Friend Sub New(table As Table, index As Integer)
            m_Table = table
            m_Index = index
        End Sub

        Public Property Width As Single

        ' Selects the column's first cell.
        Public Sub [Select]()
            m_Table.Cell(1, m_Index).Select()
        End Sub

        Public Sub AutoFit()
        End Sub
    End Class

    Public Class Selection
        Private ReadOnly m_Application As Application
        ' The table and cell the selection is in; the table is Nothing when it is in the body.
        Private m_Table As Table
        Private m_Row As Integer
        Private m_Column As Integer
        ' True while the whole cell is selected, so typed text replaces the cell's text.
        Private m_CellSelected As Boolean

        Friend Sub New(application As Application)
            m_Application = application
        End Sub

        Public ReadOnly Property InlineShapes As New InlineShapes()
        Public ReadOnly Property Font As New Font()
        Public ReadOnly Property Shading As New Shading()
        Public ReadOnly Property ParagraphFormat As New ParagraphFormat()

        Public ReadOnly Property Range As Range
            Get
                Return New Range()
            End Get
        End Property

        ' The text of the cell, or of the last paragraph; setting it types the text.
        Public Property Text As String
            Get
                If m_Table IsNot Nothing Then Return m_Table.Text(m_Row, m_Column)
                Return m_Application.ActiveDocument.LastParagraph().ToString()
            End Get
            Set(value As String)
                TypeText(value)
            End Set
        End Property

        Public Sub TypeText(Text As String)
            If m_Table Is Nothing Then
                m_Application.ActiveDocument.LastParagraph().Append(Text)
            ElseIf m_CellSelected Then
                m_Table.Text(m_Row, m_Column) = Text
            Else
                m_Table.Text(m_Row, m_Column) &= Text
            End If
            m_CellSelected = False
        End Sub

        ' Starts a new paragraph in the body; in a table cell it does nothing.
        Public Sub TypeParagraph()
            If m_Table Is Nothing Then m_Application.ActiveDocument.AddBlock(New StringBuilder())
        End Sub

        ' Adds a page break to the body; in a table cell it does nothing.
        Public Sub InsertBreak(Optional Type As WdBreakType = WdBreakType.wdPageBreak)
            If m_Table Is Nothing Then m_Application.ActiveDocument.AddBlock(vbFormFeed)
        End Sub

        Public Sub MoveLeft(Optional Unit As WdUnits = WdUnits.wdCharacter, Optional Count As Integer = 1)
        End Sub

        Public Sub MoveRight(Optional Unit As WdUnits = WdUnits.wdCharacter, Optional Count As Integer = 1)
            If m_Table Is Nothing Then Return
            If m_Row = m_Table.RowCount AndAlso m_Column = m_Table.ColumnCount Then
                m_Table = Nothing
            End If
            m_CellSelected = False
        End Sub

        Public Sub MoveDown(Optional Unit As WdUnits = WdUnits.wdLine, Optional Count As Integer = 1)
            If m_Table Is Nothing Then Return
            If m_Row + Count > m_Table.RowCount Then
                m_Table = Nothing
            Else
                m_Row += Count
            End If
            m_CellSelected = False
        End Sub

        Public Sub MoveEnd(Optional Unit As WdUnits = WdUnits.wdCharacter, Optional Count As Integer = 1)
        End Sub

        Friend Sub SelectCell(table As Table, rowIndex As Integer, columnIndex As Integer)
            m_Table = table
            m_Row = rowIndex
            m_Column = columnIndex
            m_CellSelected = True
        End Sub
    End Class

    Public Class InlineShapes
        Public Function AddPicture(FileName As String, Optional LinkToFile As Boolean = False,
                                   Optional SaveWithDocument As Boolean = False) As InlineShape
            Return New InlineShape()
        End Function
    End Class

    Public Class InlineShape
        Public Property Width As Single = 200
        Public Property Height As Single = 100
    End Class

    Public Class Range
        Public ReadOnly Property Font As New Font()
    End Class

    Public Class Font
        Public Property Bold As Integer
    End Class

    Public Class Shading
        Public Property BackgroundPatternColor As WdColor
    End Class

    Public Class ParagraphFormat
        Public Property Alignment As WdParagraphAlignment
    End Class

End Namespace
