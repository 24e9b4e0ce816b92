' Drives the grid of chosen chillers on the main form and its context menu. GeneraOutputAutomatico
' copies one result row of Alfa into the shared MYCHILLER and passes it to MemorizzaChiller and
' GeneraOutputCHILLER at the current Selezione_Attuale index, which it then advances. In
' ChillerGridOutput every column from index 2 on holds one chiller, column n matching MyChlList
' item n-2, and row 25 holds a Boolean flag per chiller column. The menu handlers set or clear
' those flags, delete unflagged columns, copy the grid to the clipboard, and export it to a
' semicolon-separated text file or to a Word document built through Office interop, four chillers
' per page.
#Region "Imports"

Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

#End Region

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

#Region "Dichiarazione variabili locali"

#End Region

#Region "Sub New"

    ''' <summary>
    ''' Reads row N of Alfa by fixed column positions, except the cooling capacity, which comes from
    ''' column IterMax. M is only compared with 1 and changes nothing.
    ''' </summary>
    Sub GeneraOutputAutomatico(ByVal N As Integer, Optional ByVal M As Integer = 0)

        ' With On Error Resume Next a failing Alfa conversion skips only that assignment, so the
        ' field keeps the value MYCHILLER held from an earlier call, and the chiller is still
        ' stored and output.
        On Error Resume Next

        Dim NuovoChiller As New CHILLER

        If M = 1 Then
        End If

        With MYCHILLER

            .Modello = Alfa(N, 0)
            .Gamma = Alfa(N, 28)
            .ResaFrigorifera_kW = Alfa(N, IterMax)
            .PotenzaAssorbitaCompressore_kW = Alfa(N, 10)
            .PortataAcqua_m3_h = Alfa(N, 15)
            .PerditeDiCaricoAcqua = Alfa(N, 16)
            ' Format rounds requested capacity and flow to two decimals, yielding strings that are
            ' then assigned to the properties.
            .ResaFrigoriferaRichiesta = Format(CDbl(Alfa(N, 12)), "0.00")
            .PortataRichiesta = Format(CDbl(Alfa(N, 13)), "0.00")
            .TempIngressoAcqua = Alfa(N, 3)
            .TempUscitaAcqua = Alfa(N, 19)
            .TemperaturaAmbiente = Alfa(N, 9)
            .TemperaturaAmbienteMin = Alfa(N, 2)
            .PercentualeDiGlicole = Alfa(N, 11)
            .FluidoRaffreddamentoAlCondensatore = Alfa(N, 8)
            ' Condenser water data is copied only when AIR is 0; otherwise those fields keep their
            ' previous values.
            If AIR = 0 Then
                .TempAcquaIngressoCondensatore = Alfa(N, 40)
                .TempAcquaUscitaCondensatore = Alfa(N, 35)
                .TempCondensazione = Alfa(N, 39)
                .PortataAcquaAlCondensatore_m3_h = Alfa(N, 37)
                .PerditeDiCaricoAlCondensatore = Alfa(N, 38)
                .FoulingFactor = Alfa(N, 5)
            End If
            .AlimentazioneElettrica = Alfa(N, 14)
            .NumeroCompressori = Alfa(N, 17)
            .NumeroCircuiti = Alfa(N, 21)
            .LivelloPressioneAcustica = Alfa(N, 20)
            .TipoDiPompa = Alfa(N, 7)
            .PrevalenzaPompa = Alfa(N, 32)
            .PressioneDiProgetto = Alfa(N, 42)
            .TipoDiVentilatore = "AXIAL"
            .AttacchiAcqua = Alfa(N, 29)
            .Peso = Alfa(N, 24)
            .Altezza = Alfa(N, 25)
            .Profondità = Alfa(N, 27)
            .Larghezza = Alfa(N, 26)
            ' The guard avoids division by zero. Example: requested 100 kW and actual 105 kW give
            ' (-100+105)/100*100 = 5, absolute 5; actual 95 gives -5, absolute 5.
            If .ResaFrigoriferaRichiesta > 0 Then
                .scartoPotenza = ((-.ResaFrigoriferaRichiesta + .ResaFrigorifera_kW) / .ResaFrigoriferaRichiesta) * 100 '(scarto% della resa frigorifera)
                .scartoPotenzaAssoluto = Math.Abs(.scartoPotenza)
            End If
        End With

        With NuovoChiller

            .Modello = Alfa(N, 0)
            .Gamma = Alfa(N, 28)
            .ResaFrigorifera_kW = Alfa(N, IterMax)
            .PotenzaAssorbitaCompressore_kW = Alfa(N, 10)
            .PortataAcqua_m3_h = Alfa(N, 15)
            .PerditeDiCaricoAcqua = Alfa(N, 16)
            .ResaFrigoriferaRichiesta = Format(CDbl(Alfa(N, 12)), "0.00")
            .PortataRichiesta = Format(CDbl(Alfa(N, 13)), "0.00")
            .TempIngressoAcqua = Alfa(N, 3)
            .TempUscitaAcqua = Alfa(N, 19)
            .TemperaturaAmbiente = Alfa(N, 9)
            .TemperaturaAmbienteMin = Alfa(N, 2)
            .PercentualeDiGlicole = Alfa(N, 11)
            .FluidoRaffreddamentoAlCondensatore = Alfa(N, 8)
            If AIR = 0 Then
                .TempAcquaIngressoCondensatore = Alfa(N, 40)
                .TempAcquaUscitaCondensatore = Alfa(N, 35)
                .TempCondensazione = Alfa(N, 39)
                .PortataAcquaAlCondensatore_m3_h = Alfa(N, 37)
                .PerditeDiCaricoAlCondensatore = Alfa(N, 38)
                .FoulingFactor = Alfa(N, 5)
            End If
            .AlimentazioneElettrica = Alfa(N, 14)
            .NumeroCompressori = Alfa(N, 17)
            .NumeroCircuiti = Alfa(N, 21)
            .LivelloPressioneAcustica = Alfa(N, 20)
            .TipoDiPompa = Alfa(N, 7)
            .PrevalenzaPompa = Alfa(N, 32)
            .PressioneDiProgetto = Alfa(N, 42)
            .TipoDiVentilatore = "AXIAL"
            .AttacchiAcqua = Alfa(N, 29)
            .Peso = Alfa(N, 24)
            .Altezza = Alfa(N, 25)
            .Profondità = Alfa(N, 27)
            .Larghezza = Alfa(N, 26)
            If .ResaFrigoriferaRichiesta > 0 Then
                .scartoPotenza = ((-.ResaFrigoriferaRichiesta + .ResaFrigorifera_kW) / .ResaFrigoriferaRichiesta) * 100 '(scarto% della resa frigorifera)
                .scartoPotenzaAssoluto = Math.Abs(.scartoPotenza)
            End If

        End With

        ' Both calls read Selezione_Attuale before it is incremented, so the stored chiller and
        ' its grid output share one index and the next call uses the following one.
        TrovaSelezioneAttuale()

        MemorizzaChiller(Selezione_Attuale)
        GeneraOutputCHILLER(Selezione_Attuale)
        Selezione_Attuale += 1

        NuovoChiller = Nothing

    End Sub

#End Region

#Region "btn cancella"

    Private Sub btnCancella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancella.Click
        cancella_elemento()
    End Sub

    ''' <summary>
    ''' Scans chiller columns from last down to 2 so removing a column never shifts the indices
    ''' still to visit. Example: five columns with flags True, False, True at columns 2, 3, 4 remove
    ''' only column 3 and MyChlList item 1.
    ''' </summary>
    Private Sub cancella_elemento()
        Dim flg As Boolean = False
        With Me.ChillerGridOutput
            For n As Integer = .Columns.Count - 1 To 2 Step -1

                Dim valore As Object = .Rows(25).Cells(n).Value

                If .Rows(25).Cells(n).Value = False Then
                    .Columns.RemoveAt(n)
                    flg = True
                    ' A failing list removal is swallowed, so the grid column is removed even if
                    ' MyChlList has no matching item.
                    Try
                        MyChlList.RemoveAt(n - 2)
                    Catch ex As Exception
                    End Try
                End If
            Next
        End With
        ' The message appears only when no column was removed.
        If flg = False Then MessageBox.Show("No items unselected", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub
#End Region

#Region "Tasti contestuali x grid"

    ''' <summary>
    ''' Sets the flag of every chiller column, keeping them all on the next deletion.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        With Me.ChillerGridOutput
            For n As Integer = .Columns.Count - 1 To 2 Step -1
                .Rows(25).Cells(n).Value = True
            Next
        End With
    End Sub

    ''' <summary>
    ''' Clears every flag, so the next deletion removes every chiller column.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        With Me.ChillerGridOutput
            For n As Integer = .Columns.Count - 1 To 2 Step -1
                .Rows(25).Cells(n).Value = False
            Next
        End With
    End Sub

    ''' <summary>
    ''' Copies the whole grid; any clipboard error is ignored.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        On Error Resume Next

        Me.ChillerGridOutput.SelectAll()
        Clipboard.SetDataObject(Me.ChillerGridOutput.GetClipboardContent)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        cancella_elemento()
    End Sub

    ''' <summary>
    ''' Clearing all flags first makes cancella_elemento remove all chiller columns; Cancel leaves
    ''' the grid as it is.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If MessageBox.Show("delete all items?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk) = DialogResult.OK Then
            ToolStripMenuItem2_Click(sender, e)
            cancella_elemento()
        End If

    End Sub
#End Region

#Region "save file as"

    ''' <summary>
    ''' Writes each grid row as one line, each cell value followed by "; ", including the last. A
    ''' cell whose Value is Nothing throws on ToString and is skipped, so that line is shorter and
    ''' later values shift left.
    ''' </summary>
    Private Sub TestoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestoToolStripMenuItem.Click

        With Me.SaveFileDialog1
            .Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
            .FilterIndex = 1
            .FileName = "output.txt"
            If .ShowDialog = DialogResult.OK Then
                Dim myFileName As String = .FileName
                ' False overwrites any existing file of that name.
                Dim sw As New StreamWriter(myFileName, False)
                Dim zs1 As String = ""
                For Each row As DataGridViewRow In Me.ChillerGridOutput.Rows
                    For k = 0 To ChillerGridOutput.Columns.Count - 1
                        Try
                            zs1 += row.Cells(k).Value.ToString & "; "
                        Catch ex As Exception
                        End Try
                    Next
                    sw.WriteLine(zs1)
                    zs1 = ""
                Next
                sw.Close()
                ' Opens the saved file in the program associated with it; a failure to start one
                ' is ignored.
                Try
                    Process.Start(myFileName)
                Catch ex As Exception
                End Try
            End If
        End With

    End Sub

    'risorsa office: http://support.microsoft.com/?scid=kb%3Ben-us%3B306022&x=14&y=11
#End Region

#Region "word"

    ''' <summary>
    ''' On Error Resume Next lets the export go on past any failing interop call.
    ''' </summary>
    Private Sub WordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordToolStripMenuItem.Click

        On Error Resume Next

        Dim yg As Object = New Object
        yg = Me.Controls.Find("ChillerGridOutput", True)
        Dim DataG As DataGridView = CType(yg(0), DataGridView)
        If DataG.Columns.Count = 0 Then Exit Sub
        Dim wrdApp As New Word.Application()
        Dim wrdDoc As Word.Document
        wrdDoc = wrdApp.Documents.Add()
        Dim wrd As Word.Application = wrdApp
        Dim Selezioni As Integer = 0
        ' Only flagged chiller columns are exported, so they are counted first.
        For y As Integer = 2 To Me.ChillerGridOutput.ColumnCount - 1
            If Me.ChillerGridOutput.Rows.Item(25).Cells(y).Value = True Then
                Selezioni += 1
            End If
        Next
        Dim pag As Integer = 1
        Dim rgPag As Integer = 0
        Dim nRow As Integer = 0
        Dim NCons As Integer = 0
        Dim nCol As Integer = 0
        ' Four chillers per table and page: 9 flagged columns give 3 pages with 4, 4 and 1 chiller
        ' columns, each table adding the two leading grid columns.
        pag = Math.Ceiling(Selezioni / 4)
        NCons = Selezioni
        ' The table gets nRow + 5 rows, leaving room for the header row and the hidden rows 26 to
        ' 29 written below.
        For Each r1 As DataGridViewRow In DataG.Rows
            If r1.Visible Then nRow += 1
        Next
        ' z carries the grid column from which the next page resumes its scan.
        Dim z As Integer = 2
        For n As Integer = 1 To pag
            wrd.Selection.TypeParagraph()
            wrd.Selection.MoveLeft(Word.WdUnits.wdCharacter, 1)
            ' The logo is scaled to height 40 keeping its aspect ratio: an image of 200 by 80
            ' becomes 200*40/80 = 100 wide.
            Dim range As Word.InlineShape = wrdApp.Selection.InlineShapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Resources\logo_seldelio3.bmp", False, True)
            Dim nWidth As Integer = range.Width
            Dim nHeight As Integer = range.Height

            range.Height = 40
            range.Width = (nWidth * 40) / nHeight
            Dim r2 = wrd.Selection.Range
            Dim NColInTab As Integer = IIf(NCons < 4, NCons, 4)
            nCol += NColInTab
            NCons -= NColInTab
            ' Later calls use Tables.Item(n), relying on this being the nth table added to the
            ' document.
            wrdApp.ActiveDocument.Tables.Add(r2, nRow + 5, NColInTab + 2, Word.WdDefaultTableBehavior.wdWord9TableBehavior, Word.WdAutoFitBehavior.wdAutoFitWindow)

            For v = 0 To 1
                wrdApp.ActiveDocument.Tables.Item(n).Cell(1, v + 1).Select()
                wrd.Selection.TypeText(DataG.Columns(v).HeaderText)
                wrd.Selection.Shading.BackgroundPatternColor = CType(49407, Word.WdColor)
                wrd.Selection.Font.Bold = 1
                wrd.Selection.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
            Next

            Dim rw As Integer = 2
            For Each r1 As DataGridViewRow In DataG.Rows
                ' Row 25, the flag row, is never exported; hidden rows 26 to 29 are, other hidden
                ' rows are not. The chiller loop uses the same filter so values line up with their
                ' captions.
                If r1.Visible And r1.Index <> 25 Then
                    For v = 0 To 1
                        wrdApp.ActiveDocument.Tables.Item(n).Cell(rw, v + 1).Select()
                        wrd.Selection.TypeText(r1.Cells(v).Value)
                    Next
                    rw += 1
                ElseIf Not r1.Visible And (r1.Index = 26 Or r1.Index = 27 Or r1.Index = 28 Or r1.Index = 29) Then
                    For v = 0 To 1
                        wrdApp.ActiveDocument.Tables.Item(n).Cell(rw, v + 1).Select()
                        wrd.Selection.TypeText(r1.Cells(v).Value)
                    Next
                    rw += 1
                End If
            Next

            ' c is the Word column for the next chiller, starting at 3 after the two leading
            ' columns.
            Dim c As Integer = 3
            For x As Integer = z To DataG.ColumnCount - 1
                ' A full table stops the scan and sets z so the next page starts at this grid
                ' column. Example: with 4 per page, table columns 3 to 6 are filled, c reaches 7,
                ' above 6, and the loop ends.
                If c > NColInTab + 2 Then
                    z = x
                    Exit For
                End If
                If DataG.Rows.Item(25).Cells(x).Value = True Then
                    Dim rh As Integer = 1
                    wrdApp.ActiveDocument.Tables.Item(n).Cell(rh, c).Select()
                    wrd.Selection.TypeText(DataG.Columns(x).HeaderText)
                    wrd.Selection.Shading.BackgroundPatternColor = CType(49407, Word.WdColor)
                    wrd.Selection.Font.Bold = 1
                    wrd.Selection.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
                    rh += 1
                    For Each r3 As DataGridViewRow In DataG.Rows
                        If r3.Visible And r3.Index <> 25 Then
                            wrdApp.ActiveDocument.Tables.Item(n).Cell(rh, c).Select()
                            wrd.Selection.TypeText(r3.Cells(x).Value)
                            rh += 1
                        ElseIf Not r3.Visible And (r3.Index = 26 Or r3.Index = 27 Or r3.Index = 28 Or r3.Index = 29) Then
                            For y = 0 To 1
                                wrdApp.ActiveDocument.Tables.Item(n).Cell(rh, c).Select()
                                wrd.Selection.TypeText(r3.Cells(x).Value)
                            Next
                            rh += 1
                        End If
                    Next
                    c += 1
                End If
                ' Keeps z on the column just scanned when the loop ends without filling the table.
                z = x
            Next

            wrdApp.ActiveDocument.Tables.Item(n).Rows(1).Range.Font.Bold = True
            ' Column 1 is set to two inches, column 2 to 50 pixels converted to points.
            wrdApp.ActiveDocument.Tables.Item(n).Columns(1).Width = wrdApp.InchesToPoints(2.0!)             'Change width of columns 1 & 2
            wrdApp.ActiveDocument.Tables.Item(n).Columns(2).Width = wrd.PixelsToPoints(50)
            For x As Integer = 2 To NColInTab + 2
                wrdApp.ActiveDocument.Tables.Item(n).Columns(x).Select()
                wrd.Selection.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
                wrdApp.ActiveDocument.Tables.Item(n).Columns(x).AutoFit()
            Next

            ' Moves to the end of the document and puts the note text from lblNota1 after the
            ' table.
            wrd.Selection.MoveEnd()
            wrd.Selection.MoveDown(Word.WdUnits.wdLine, 10000)
            wrd.Selection.Text = lblNota1.Text

            ' Page breaks go only between pages, never after the last one.
            If n < pag Then wrd.Selection.InsertBreak(Word.WdBreakType.wdPageBreak)

            ' Selects the last cell of this table and moves right, the point from which the next
            ' page's paragraph and logo are typed.
            wrdApp.ActiveDocument.Tables.Item(n).Cell(nRow + 5, NColInTab + 2).Select()
            wrd.Selection.MoveRight(Word.WdUnits.wdCharacter, 5)
        Next
        wrd = Nothing
        ' The document is saved before Word is shown to the user.
        wrdDoc.Save()
        wrdApp.Visible = True
    End Sub
#End Region

End Class
