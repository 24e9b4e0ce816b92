' Exports the selected chiller's data and chosen options to a new Excel workbook through Office
' COM interop. The click handler asks for a target path, then starts Excel and fills the sheet.
' Labels come from the first two columns of myfrmPrincipale.ChillerGridOutput and values from the
' column in columnNumber. A dimensions block and the part number follow, then two passes over the
' option panels list standard items and then extras. The workbook is saved and Excel is handed to
' the user. Modello, Famiglia, MyHashTable and MyLingua must already be set, since the export
' reads them while it runs.
Imports Microsoft.Office.Interop


Partial Public Class Frm_PartNumber
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the grid column whose values fill sheet column C. It is read at each export, so it
    ''' must be a valid column of ChillerGridOutput by then.
    ''' </summary>
    Public columnNumber As Integer

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click

        ' A failing statement stops the export and jumps to the handler at the end, which tells
        ' the user what went wrong.
        On Error GoTo ExportError

        Dim sfd As New SaveFileDialog()
        Dim saveFile As String = ""
        ' Stops the form from staying above the save dialog and the Excel window opened at the
        ' end.
        Me.TopMost = False

        ' Set the filter property to determine which types of files will be displayed
        ' Note: The format is [Display text]|[Extension filter]
        sfd.Filter = "Excel files (*.xlsx)|*.xls;*.xlsx|All files (*.*)|*.*"

        ' FilterIndex is 1-based, so 1 preselects the Excel entry; output.xlsx is only the
        ' proposed name.
        With sfd
            .FilterIndex = 1
            .FileName = "output.xlsx"
        End With

        ' On cancel the dialog is disposed and the method returns before Excel is started, so no
        ' Excel instance is left behind.
        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then

            saveFile = sfd.FileName


        Else
            sfd.Dispose()
            Exit Sub
        End If

        sfd.Dispose()

        ' Starts a new Excel instance and adds a workbook; Worksheets is 1-based, so index 1 is
        ' the first sheet.
        Dim excelApp As New Excel.Application
        Dim excelBook As Excel.Workbook = excelApp.Workbooks.Add()
        Dim excelSheet As Excel.Worksheet = excelBook.Worksheets(1)

        ' Sheet rows start at 2 because row 1 holds the headers; in the label loop ColNumber
        ' serves as the row counter.
        Dim RowNumber As Integer = 2
        Dim ColNumber As Integer = 1
        Dim ConterColonna As Integer = 1


        With myfrmPrincipale.ChillerGridOutput

            ' Row 1: the grid's first two column headers in A and B, the model name in C, all
            ' bold.
            excelSheet.Cells(1, 1) = .Columns(0).HeaderText
            excelSheet.Cells(1, 2) = .Columns(1).HeaderText
            excelSheet.Cells(1, 3) = Modello
            excelSheet.Range(excelSheet.Cells(1, 1), excelSheet.Cells(1, 3)).Font.Bold = True

            ' IC 0 and 1 copy grid columns 0 and 1 into sheet columns A and B, restarting at sheet
            ' row 2. Hidden rows and rows 25 and 30 are skipped, as in the value loop below, so
            ' each label lands beside its value. With rows 0 to 24 all visible, grid row 24 goes
            ' to sheet row 26 and grid row 26 to sheet row 27.
            For IC = 0 To 1 Step 1

                ColNumber = 2
                For ir = 0 To .RowCount - 1 Step 1
                    If .Rows(ir).Visible = True Then
                        Select Case ir
                            Case 25
                            Case 30
                            Case Else
                                excelSheet.Cells(ColNumber, IC + 1) = .Rows(ir).Cells(IC).Value
                                ColNumber += 1
                        End Select
                    End If
                Next
            Next


            RowNumber = 2

            For ir = 0 To .RowCount - 1 Step 1
                If .Rows(ir).Visible = True Then
                    Select Case ir
                        Case 13
                            ' The leading apostrophe makes Excel store row 13's value as text,
                            ' keeping it as written instead of converting it to a number.
                            excelSheet.Cells(RowNumber, 3) = "'" & .Rows(ir).Cells(columnNumber).Value
                            RowNumber += 1
                        Case 25
                        Case 30
                        Case Else
                            excelSheet.Cells(RowNumber, 3) = .Rows(ir).Cells(columnNumber).Value
                            ' All other values are shown with two decimals.
                            excelSheet.Cells(RowNumber, 3).NumberFormat = "0.00"
                            RowNumber += 1
                    End Select
                End If
            Next
            ' Dimensions block: a bold translated heading, then grid rows 26 to 29 copied whether
            ' visible or not.
            excelSheet.Cells(RowNumber, 1) = MyHashTable("Dimensioni")
            excelSheet.Range(excelSheet.Cells(RowNumber, 1), excelSheet.Cells(RowNumber, 2)).Font.Bold = True
            RowNumber += 1
            For ir = 26 To 29
                excelSheet.Cells(RowNumber, 1) = .Rows(ir).Cells(0).Value
                excelSheet.Cells(RowNumber, 2) = .Rows(ir).Cells(1).Value
                excelSheet.Cells(RowNumber, 3) = .Rows(ir).Cells(columnNumber).Value
                RowNumber += 1
            Next
        End With
        ' Leaves one blank row before the part number.
        RowNumber += 1

        excelSheet.Cells(RowNumber, 1) = lblPartNumber.Text
        With excelSheet.Range(excelSheet.Cells(RowNumber, 1), excelSheet.Cells(RowNumber, 1))
            .Font.Bold = True
            .Font.Size = 12
        End With


        RowNumber += 1

        Dim numberColumnOption As Integer = IIf(Famiglia = "ICEPW", 10, 8)
        Dim countNumberOptions As Integer = 0
        Dim includeANtiFreeze As Boolean = False
        Dim ColumnName As String

        ' Pass 1 writes, under a heading with the model, the first checked non-option entry of
        ' each panel. Pass 2 starts after a blank row and writes checked entries flagged as
        ' options, counting them in countNumberOptions.
        For ic As Integer = 1 To 2 Step 1


            For iColumn As Integer = 1 To numberColumnOption Step 1

                Dim ColumnOption As TableLayoutPanel

                Select Case iColumn
                    Case 1
                        If ic = 1 Then
                            ColumnName = MyHashTable("Descrizione") & ": " & Modello
                        Else
                            RowNumber += 1
                            ColumnName = MyHashTable("Descrizione1")
                        End If
                        excelSheet.Cells(RowNumber, 1) = ColumnName
                        excelSheet.Range(excelSheet.Cells(RowNumber, 1), excelSheet.Cells(RowNumber, 2)).Font.Bold = True

                        ColumnOption = TableLayoutOption1
                    Case 2
                        ColumnOption = TableLayoutOption2
                        ' True only in pass 1 for the ICEPW family. After panel 2 is scanned, one
                        ' nonFerroso line is written and the flag is cleared.
                        includeANtiFreeze = (True And (Famiglia = "ICEPW") And ic = 1)
                    Case 3
                        ColumnOption = TableLayoutOption3
                    Case 4
                        ColumnOption = TableLayoutOption4
                    Case 5
                        ColumnOption = TableLayoutOption5
                    Case 6
                        ColumnOption = TableLayoutOption6
                    Case 7
                        ColumnOption = TableLayoutOption7
                    Case 8
                        ColumnOption = TableLayoutOption8
                    Case 9
                        ColumnOption = TableLayoutOption9
                    Case 10
                        ColumnOption = TableLayoutOption10
                    Case Else
                        ColumnName = ""
                        ColumnOption = New TableLayoutPanel()
                End Select

                Dim NoneOption As Boolean = False

                ' Controls are read late-bound, so each must expose Checked and carry a
                ' Q_chillerToOpzioniRow in Tag, or the cast fails and the error handler runs.
                For Each Row As Object In ColumnOption.Controls

                    If Row.Checked Then

                        Dim record As ChillerDataSet.Q_chillerToOpzioniRow = Row.Tag

                        ' The description is chosen by MyLingua; any language not listed falls
                        ' back to English.
                        Select Case MyLingua
                            Case "IT"
                                ColumnName = record.DescrOP_IT
                            Case "DE"
                                ColumnName = record.DescrOP_DE
                            Case "FR"
                                ColumnName = record.DescrOP_FR
                            Case "ES"
                                ColumnName = record.DescrOP_ES
                            Case Else
                                ColumnName = record.DescrOP_EN
                        End Select
                        ' A checked entry with no description stops this panel's scan without
                        ' writing a row.
                        If IsNothing(ColumnName) OrElse ColumnName = "" Then
                            NoneOption = True
                            Exit For
                        Else
                            ' Pass 1 stops at the first checked non-option entry. Pass 2 stops at
                            ' the first checked option except in panel 10, where every checked
                            ' option is listed. Three checked options in panel 10 add three rows
                            ' and raise countNumberOptions by 3.
                            Select Case ic
                                Case 1
                                    If record.opzione = False Then
                                        RowNumber += 1
                                        excelSheet.Cells(RowNumber, 1) = ColumnName
                                        NoneOption = True
                                        Exit For
                                    End If
                                Case 2
                                    If record.opzione = True Then
                                        RowNumber += 1
                                        excelSheet.Cells(RowNumber, 1) = ColumnName
                                        countNumberOptions += 1
                                        NoneOption = True
                                        If iColumn <> 10 Then Exit For
                                    End If
                            End Select
                        End If
                    End If
                Next

                If includeANtiFreeze Then
                    RowNumber += 1
                    ColumnName = MyHashTable("nonFerroso")
                    excelSheet.Cells(RowNumber, 1) = ColumnName
                    includeANtiFreeze = False
                End If

            Next

        Next


        ' If pass 2 found no checked options, a Descrizione2 line is written instead.
        If countNumberOptions = 0 Then
            RowNumber += 1
            ColumnName = MyHashTable("Descrizione2")
            excelSheet.Cells(RowNumber, 1) = ColumnName
        End If

        ' The workbook is saved before Excel is shown. Visible and UserControl then leave the
        ' instance open under the user's control after this method returns.
        excelBook.SaveAs(saveFile)

        excelApp.Visible = True
        excelApp.UserControl = True

        excelSheet = Nothing
        excelBook = Nothing
        Exit Sub

ExportError:
        ' The handler follows Exit Sub, so it runs only when a statement fails, and it shows that
        ' error's description.
        MessageBox.Show(Err.Description, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

End Class
