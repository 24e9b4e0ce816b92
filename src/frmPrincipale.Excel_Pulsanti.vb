' Exports the chiller output grid to an Excel workbook through COM interop, and wires the form's
' buttons, radio buttons, combo box and grid events to their handlers. Row 25 of ChillerGridOutput
' holds a per-column include flag that decides which columns reach the sheet. Rows 30 and 31 feed
' the part-number dialog. Edits in row 0 are copied into two lists, offset by the two leading
' label columns. Clearing drops every column from index 2 on, which returns the export to its
' "nothing to export" state.
Imports Microsoft.Office.Interop

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    Private Sub ExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelToolStripMenuItem.Click
        ' Every failing statement, including COM calls, is skipped silently. Err is cleared just
        ' before saving, so only save errors are reported at the end.
        On Error Resume Next

        Dim LunghezzaDati As System.Int32 = ChillerGridOutput.Columns.Count
        Dim myrow As DataGridViewRow
        Dim mycolumn As DataGridViewColumn
        Dim myCell As DataGridViewCell
        Dim nomeFileSalvato As String = ""

        ' The first two columns are fixed label columns, so the chiller count is columns minus 2.
        ' With 3 columns the count is 1 and the export proceeds; with 2 or fewer it returns.
        LunghezzaDati -= 2

        If LunghezzaDati <= 0 Then Return

        With SaveFileDialog1
            .Filter = "Excel files (*.xls)|*.xls;*.xlsx|All files (*.*)|*.*"
            .FilterIndex = 1
            .FileName = "output.xls"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                nomeFileSalvato = .FileName
            Else
                Return
            End If
        End With
        Dim app As Excel.Application = New Excel.Application
        ' If creating Excel fails, the error is skipped and app stays Nothing, while
        ' Err.Description still carries the reason to show.
        If app Is Nothing Then
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            Return
        End If
        Dim xlbook As Excel.Workbook = app.Workbooks.Add
        Dim xlwsheet As Excel.Worksheet = xlbook.Worksheets(1)

        Dim indiceRiga As Integer = 2
        Dim indiceRiga_Dati As Integer = 0
        Dim indiceColonna As Integer = 0
        Dim NumeroColonneVisibili As System.Int32 = 0

        ' Header row 1 gets one cell per column whose row-25 flag is not False.
        ' NumeroColonneVisibili counts these cells and later sets the width of both formatted
        ' ranges.
        For Each mycolumn In ChillerGridOutput.Columns
            If Not ChillerGridOutput.Rows(25).Cells(mycolumn.Index).Value = False Then
                xlwsheet.Cells(1, indiceColonna + 1) = mycolumn.HeaderText
                indiceColonna += 1
                NumeroColonneVisibili += 1
            End If
        Next

        indiceColonna = 0
        ' INSERISCO I DATI NEL FOGLIO 

        Dim contatoreColonneVisibili As System.Int32 = 0
        ' Each visible row goes to sheet row indiceRiga_Dati + 2, and row 25 itself is never
        ' written. Cells in columns 0 and 1 are always written, while cells in later columns are
        ' written only when their row-25 flag is not False. Cells are packed left, so skipped
        ' columns leave no gaps. Row 13 values get a leading apostrophe so Excel keeps them as
        ' text.
        For Each myrow In ChillerGridOutput.Rows
            If myrow.Visible Then
                For Each myCell In myrow.Cells
                    ' salto riga 25 Da esportare
                    If myrow.Index <> 25 Then
                        If (myCell.ColumnIndex > 1) Then
                            If Not ChillerGridOutput.Rows(25).Cells(myCell.ColumnIndex).Value = False Then
                                xlwsheet.Cells(indiceRiga_Dati + 2, contatoreColonneVisibili + 1) = IIf(myrow.Index = 13, "'", "") & myCell.Value
                                contatoreColonneVisibili += 1
                            Else
                                'salto la colonna
                            End If
                        Else
                            xlwsheet.Cells(indiceRiga_Dati + 2, contatoreColonneVisibili + 1) = IIf(myrow.Index = 13, "'", "") & myCell.Value
                            contatoreColonneVisibili += 1
                        End If
                    End If
                Next
                ' The column counter restarts for each sheet row, while the row counter advances
                ' only for visible grid rows.
                contatoreColonneVisibili = 0
                indiceRiga_Dati += 1
            End If
        Next

        contatoreColonneVisibili = 0
        ' RIPORTO I DATI DI OUTPUT PER OGNI CHILLER E OGNI COMPRESSORE
        For Each myrow In ChillerGridOutput.Rows
            ' Rows 26 to 29 are appended below the data block whatever their visibility. Here the
            ' flag is tested as true for every column, including the first two.
            Select Case myrow.Index
                Case 26, 27, 28, 29
                    For Each myCell In myrow.Cells
                        If ChillerGridOutput.Rows(25).Cells(myCell.ColumnIndex).Value Then
                            xlwsheet.Cells(indiceRiga_Dati + 2, contatoreColonneVisibili + 1) = (myCell.Value)
                            contatoreColonneVisibili += 1
                        End If
                    Next
                    ' incremento indici
                    indiceRiga_Dati += 1
            End Select
            contatoreColonneVisibili = 0
        Next

        ' The note label goes in column A of the row after the last written row.
        xlwsheet.Cells(indiceRiga_Dati + 2, 1) = lblNota1.Text

        ' FINE RIPRODUZIONE RIGHE VISIBILI E COLONNE VISIBILI

        ' formattazione 
        Dim rng As Excel.Range
        ' formatto l'intestazione del foglio
        rng = xlwsheet.Range(xlwsheet.Cells(1, 1), xlwsheet.Cells(1, NumeroColonneVisibili))
        ' The header range spans row 1 from column 1 to NumeroColonneVisibili. It is bold and
        ' centred with thick borders, and its columns are auto-fitted.
        rng.Font.Bold = True
        rng.VerticalAlignment = Excel.XlVAlign.xlVAlignCenter
        rng.HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
        rng.EntireColumn.AutoFit()
        rng.EntireRow.AutoFit()
        rng.Borders.LineStyle = Excel.XlLineStyle.xlContinuous
        rng.Borders.Weight = Excel.XlBorderWeight.xlThick
        rng = Nothing
        ' FINE MODIFICHE  INTESTAZIONE
        'APPLICO FORMATTAZIONE GENERALE
        rng = xlwsheet.Range(xlwsheet.Cells(2, 1), xlwsheet.Cells(indiceRiga_Dati + 1, NumeroColonneVisibili))
        rng.Borders.LineStyle = Excel.XlLineStyle.xlContinuous
        rng.Borders.Weight = Excel.XlBorderWeight.xlThin
        rng.VerticalAlignment = Excel.XlVAlign.xlVAlignCenter
        rng.HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
        rng.NumberFormat = "0.00"
        rng = Nothing
        ' FINE FORMATTAZIONE GENERALE

        Err.Clear()
        ' Val reads the leading number of the version string, so "16.0" gives 16. From version 12
        ' on, a name ending in .xls is saved in the xlExcel8 format so the content matches the
        ' extension; any other name uses the default format.
        If nomeFileSalvato.EndsWith(".xls", StringComparison.OrdinalIgnoreCase) AndAlso Val(app.Version) >= 12 Then
            xlbook.SaveAs(nomeFileSalvato, Excel.XlFileFormat.xlExcel8)
        Else
            xlbook.SaveAs(nomeFileSalvato)
        End If
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        ' Excel is left open and handed to the user rather than quit, and the local references are
        ' dropped.
        app.Visible = True
        app.UserControl = True
        xlwsheet = Nothing
        xlbook = Nothing
        app = Nothing

    End Sub

    ''' <summary>
    ''' Both the oil and water radio buttons trigger the same re-check of the current selections.
    ''' </summary>
    Private Sub rb_Water_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Oil.CheckedChanged, rb_Water.CheckedChanged
        VerificaSelezioniCorrenti()
    End Sub

    Private Sub PDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDFToolStripMenuItem.Click
        creaPDF(Me)
    End Sub

    ''' <summary>
    ''' The toolbar buttons in this group only forward to the matching menu handlers or to creaPDF.
    ''' </summary>
    Private Sub btnDeseleziona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeseleziona.Click
        ToolStripMenuItem2_Click(sender, e)
    End Sub

    Private Sub btnSeleziona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeleziona.Click
        ToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub btnPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPdf.Click
        creaPDF(Me)
    End Sub

    Private Sub btnXLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXLS.Click
        ExcelToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub btnDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoc.Click
        WordToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub SSTab1_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTab1.MouseClick
        ' The command panel is hidden on the first tab and shown on every other tab.
        If (SSTab1.SelectedIndex = 0) Then
            pnlComandi.Visible = False
        Else
            pnlComandi.Visible = True
        End If
    End Sub

    Private Sub cmbOil_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbOil.SelectedIndexChanged
        ' The combo items are DataRowView rows. If nothing is selected, reading the item fails,
        ' the error is skipped, and the previous conversion factor and ID are kept.
        On Error Resume Next

        Dim rowview As DataRowView
        rowview = cmbOil.SelectedItem
        FattoreConversioneTipoOlio = rowview.Item("FattoreConversione")
        IdTipoOlio = rowview.Item("ID")
    End Sub

    Private Sub cmdClear_Click(sender As System.Object, e As System.EventArgs) Handles cmdClear.Click
        sblocca_selezioni(True)

        With ChillerGridOutput
            ChillerGridOutput.Rows.Clear()
            ' Columns are removed from the end back to index 2, so each removal leaves the indices
            ' still to be removed unchanged, and the two label columns remain.
            For i As System.Int32 = (.Columns.Count - 1) To 2 Step -1
                .Columns.RemoveAt(i)
            Next
        End With

        ' The counters and flags are reset so that a new selection starts from an empty grid.
        Selezioni_Attive = 0

        ModelloSelezionato = False
        lblNota1.Text = ""
    End Sub

    Private Sub MaskEdBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskEdBox_14.Leave, MaskEdBox_9.Leave, MaskEdBox_4.Leave, MaskEdBox_8.Leave, MaskEdBox_11.Leave, MaskEdBox_1.Leave, MaskEdBox_6.Leave, MaskEdBox_3.Leave, MaskEdBox_13.Leave, MaskEdBox_12.Leave, MaskEdBox_0.Leave, txtChillerInOutput.Leave
        Dim mybox As TextBox
        mybox = CType(sender, TextBox)
        ' Any non-numeric text, including an empty box, is replaced by 0.
        If IsNumeric(mybox.Text) = False Then mybox.Text = 0
    End Sub

    Private Sub convertiUM()

    End Sub

    Private Sub ChillerGridOutput_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChillerGridOutput.CellClick
        'ById(31) = Id Modello
        'ById(30) = PartNumber
        Dim W_OutletTemp As Double
        Dim Min_Amb As Double

        ' Only clicks on row 30 in a chiller column open the dialog, and a value of "--" means
        ' there is nothing to show. Row 31 supplies the id, row 12 fase, row 7 the water outlet
        ' temperature, and row 9 the minimum ambient temperature.
        If e.RowIndex <> 30 Then Return
        If e.ColumnIndex < 2 Then Return
        If Me.ChillerGridOutput.Rows(30).Cells(e.ColumnIndex).Value = "--" Then
            Exit Sub
        End If
        'AGGIUNTA CLICK CELLA PER VISUALIZZARE PART NUMBER
        Dim MyPartNumber As New Frm_PartNumber

        MyPartNumber.id = CInt(Me.ChillerGridOutput.Rows(31).Cells(e.ColumnIndex).Value)

        MyPartNumber.fase = Me.ChillerGridOutput.Rows(12).Cells(e.ColumnIndex).Value
        W_OutletTemp = Me.ChillerGridOutput.Rows(7).Cells(e.ColumnIndex).Value
        ' When Fahrenheit is selected, both temperatures pass through Converti_F_C before being
        ' handed to the dialog.
        MyPartNumber.WaterOutletTemp = IIf(optFarenheit.Checked, Converti_F_C(W_OutletTemp), W_OutletTemp)

        Min_Amb = Me.ChillerGridOutput.Rows(9).Cells(e.ColumnIndex).Value
        MyPartNumber.MinimumAmbientTemperature = IIf(optFarenheit.Checked, Converti_F_C(Min_Amb), Min_Amb)

        MyPartNumber.myfrmPrincipale = Me
        MyPartNumber.columnNumber = e.ColumnIndex

        ' Condensation is 0 for axial fans, 1 for centrifugal fans and 2 for water condensing,
        ' taken from whichever option is checked.
        If optVentilatoriAssiali.Checked Then MyPartNumber.Condensation = 0
        If optVentilatoriCentrifughi.Checked Then MyPartNumber.Condensation = 1
        If OptCondensazioneAcqua.Checked Then MyPartNumber.Condensation = 2

        Me.Cursor = Cursors.WaitCursor
        ' The dialog is modal and is disposed once closed, with the wait cursor shown while it
        ' loads.
        MyPartNumber.ShowDialog()
        MyPartNumber.Dispose()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ChillerGridOutput_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChillerGridOutput.CellValueChanged
        If (e.RowIndex = 0) Then
            Try
                ' A row-0 value in grid column c goes to item c - 2 of each list, so column 2 maps
                ' to item 0. An index outside a list is caught and ignored on its own, so one list
                ' can update while the other does not.
                MyListOfChiller.Item(e.ColumnIndex - 2).selezionato = ChillerGridOutput.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            Catch ex As Exception

            End Try


            Try
                MyChlList.Item(e.ColumnIndex - 2).selezionato = ChillerGridOutput.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            Catch ex As Exception

            End Try


        End If
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' Shows frmMain, then closes this form.
        frmMain.Show()
        Me.Close()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Container components are disposed only on an explicit dispose, and the base class
            ' always runs in the Finally block.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
