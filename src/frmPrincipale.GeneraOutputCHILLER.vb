' Builds one output column in ChillerGridOutput for the entry
' CHILLER_SELEZIONATO(Selezione_Attuale), then appends a copy of that entry to MyChlList. The grid
' must already hold at least 32 rows, because values are written by fixed row index (0–31). Each
' row is filled from the entry, and some rows are corrected or overwritten according to the form's
' option buttons. The option buttons also decide which rows are visible. The method writes the
' shared Conv_* factors, and it changes the source entry in place (AlimentazioneElettrica and
' selezionato), so the copy built at the end picks up those changes.
Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    Private Sub GeneraOutputCHILLER(ByVal Selezione_Attuale As Object)

        ' Correction factor for row 0 and row 1. It stays 1 unless the range is "HLS"; it is reset
        ' and reused for row 3.
        Dim Perdite_Carico_Corretto As Double = 1
        With ChillerGridOutput

            '------------AGGIUNGE LA COLONNA CON I DATI DELLA SELEZIONE---
            If optFarenheit.Checked Then
                ' In Fahrenheit mode the capacity rows 0 and 4 are multiplied by UM.Kw_BTUmin.
                ' Otherwise the factor is 1, so they stay in kW.
                Conv_Btu = UM.Kw_BTUmin
            Else
                Conv_Btu = 1
            End If

            ' These factors are set to 1 on every call, whatever unit option is chosen.
            Conv_Oz = 1
            Conv_Galhr = 1
            Conv_Galmin = 1

            ChillerGridOutput.SelectionMode = DataGridViewSelectionMode.CellSelect

            ' Columns.Add returns the new column's index. Every later cell write uses that index,
            ' so each call fills only its own column. The column name combines "Chiller" with the
            ' selection key, and the header shows the model.
            Dim ColumnPos As Integer = ChillerGridOutput.Columns.Add("Chiller" & Selezione_Attuale, CHILLER_SELEZIONATO(Selezione_Attuale).Modello)

            With ChillerGridOutput.Columns(ColumnPos)
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .ReadOnly = False
            End With

            If CHILLER_SELEZIONATO(Selezione_Attuale).Gamma = "HLS" Then
                ' For HLS units, capacity and compressor power are scaled by 0.99. For example,
                ' 100 kW is shown as 99.0.
                Perdite_Carico_Corretto = 0.99
            End If

            '============CALCOLO PERDITE DI CARICO CORRETTO===============
            With ChillerGridOutput
                ' Multiplying by 100 and then dividing by 100 does not change the value beyond
                ' floating-point error. The format string does the actual rounding.
                .Rows(0).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).ResaFrigorifera_kW * Perdite_Carico_Corretto * 100 * Conv_Btu) / 100, "###0.0")
                .Rows(1).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).PotenzaAssorbitaCompressore_kW * Perdite_Carico_Corretto * 100) / 100, "###0.0")
                .Rows(2).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).PortataAcqua_m3_h * 100) / 100, "###0.00")

                Perdite_Carico_Corretto = 1
                If CHILLER_SELEZIONATO(Selezione_Attuale).Gamma = "HLS" Then
                    ' Water pressure drop gets its own HLS factor. For example, 40 is shown as
                    ' 42.0.
                    Perdite_Carico_Corretto = 1.05
                End If

                .Rows(3).Cells(ColumnPos).Value = Format(CHILLER_SELEZIONATO(Selezione_Attuale).PerditeDiCaricoAcqua * Perdite_Carico_Corretto * 100 / 100, "###0.0")

                ' Val turns a zero or non-numeric requested capacity into 0, which shows "-"
                ' instead of a number.
                If CDbl(Val(CHILLER_SELEZIONATO(Selezione_Attuale).ResaFrigoriferaRichiesta)) <> 0 Then
                    .Rows(4).Cells(ColumnPos).Value = Format(((CHILLER_SELEZIONATO(Selezione_Attuale).ResaFrigoriferaRichiesta * 100 * Conv_Btu) / 100), "###0.0")
                Else
                    .Rows(4).Cells(ColumnPos).Value = "-"
                End If

                If CDbl(Val(CHILLER_SELEZIONATO(Selezione_Attuale).PortataRichiesta)) <> 0 Then
                    .Rows(5).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).PortataRichiesta * 100) / 100, "##0.0")
                Else
                    .Rows(5).Cells(ColumnPos).Value = "-"
                End If

                ' Temperatures are written in Celsius here first. When Fahrenheit is selected, the
                ' block near the end of the method overwrites them.
                .Rows(6).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).TempIngressoAcqua * 100) / 100, "##0.0")
                .Rows(7).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).TempUscitaAcqua * 100) / 100, "##0.0")
                .Rows(8).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).TemperaturaAmbiente * 100) / 100, "##0.0")
                .Rows(9).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).TemperaturaAmbienteMin * 100) / 100, "##0.0")
                .Rows(10).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).PercentualeDiGlicole * 10) / 10, "##0.0")
                .Rows(11).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).FluidoRaffreddamentoAlCondensatore

                If opt60Hz.Checked Then
                    ' This changes the source entry itself, not just the displayed text. After
                    ' both replacements the string contains no "50" or "400". For example,
                    ' "400/3/50" becomes "460/3/60".
                    CHILLER_SELEZIONATO(Selezione_Attuale).AlimentazioneElettrica = CHILLER_SELEZIONATO(Selezione_Attuale).AlimentazioneElettrica.Replace("50", "60")
                    CHILLER_SELEZIONATO(Selezione_Attuale).AlimentazioneElettrica = CHILLER_SELEZIONATO(Selezione_Attuale).AlimentazioneElettrica.Replace("400", "460")
                End If

                .Rows(12).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).AlimentazioneElettrica
                .Rows(13).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).NumeroCompressori & " / " & CHILLER_SELEZIONATO(Selezione_Attuale).NumeroCircuiti
                .Rows(14).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).LivelloPressioneAcustica
                .Rows(15).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).PrevalenzaPompa
                ' Row 15 is filled but always hidden.
                .Rows(15).Visible = False

                .Rows(16).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).PressioneDiProgetto
                If RB_Oil.Checked Then
                    ' When RB_Oil is checked, the design pressure shown is a fixed 10, whatever
                    ' the entry holds.
                    .Rows(16).Cells(ColumnPos).Value = 10
                End If

                .Rows(17).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).PortataVentilatoreCentrifugo
                .Rows(18).Cells(ColumnPos).Value = Format(CHILLER_SELEZIONATO(Selezione_Attuale).TempAcquaIngressoCondensatore, "##0.0")
                .Rows(19).Cells(ColumnPos).Value = Format(CHILLER_SELEZIONATO(Selezione_Attuale).TempCondensazione, "##0.0")
                .Rows(20).Cells(ColumnPos).Value = Format(CHILLER_SELEZIONATO(Selezione_Attuale).PortataAcquaAlCondensatore_m3_h, "##0.0")
                .Rows(21).Cells(ColumnPos).Value = Format(CHILLER_SELEZIONATO(Selezione_Attuale).PerditeDiCaricoAlCondensatore, "##0.0")
                .Rows(22).Cells(ColumnPos).Value = Format(CHILLER_SELEZIONATO(Selezione_Attuale).FoulingFactor, "##0.00000")
                .Rows(23).Cells(ColumnPos).Value = Format(CHILLER_SELEZIONATO(Selezione_Attuale).TempAcquaUscitaCondensatore, "##0.0")

                ' Rows 4, 5 and 24 (requested capacity, requested flow and capacity deviation) are
                ' shown only in automatic selection mode.
                .Rows(4).Visible = optSelezioneAutomatica.Checked
                .Rows(5).Visible = optSelezioneAutomatica.Checked


                .Rows(17).Visible = optVentilatoriCentrifughi.Checked


                ' Condenser-water rows 18–23 are shown only when water condensing is selected.
                .Rows(18).Visible = OptCondensazioneAcqua.Checked
                .Rows(19).Visible = OptCondensazioneAcqua.Checked
                .Rows(20).Visible = OptCondensazioneAcqua.Checked
                .Rows(21).Visible = OptCondensazioneAcqua.Checked
                .Rows(22).Visible = OptCondensazioneAcqua.Checked
                .Rows(23).Visible = OptCondensazioneAcqua.Checked
                ' scartoPotenza holds a percentage number. Dividing it by 100 offsets the "%"
                ' format specifier, which multiplies by 100, so 5 is displayed as "5.00 %".
                .Rows(24).Cells(ColumnPos).Value = Format((CHILLER_SELEZIONATO(Selezione_Attuale).scartoPotenza / 100), "##0.00 %")
                ' A deviation of exactly zero also gets the red background, because only values
                ' strictly above zero are green.
                If CHILLER_SELEZIONATO(Selezione_Attuale).scartoPotenza > 0 Then
                    .Rows(24).Cells(ColumnPos).Style.BackColor = Color.LightGreen
                Else
                    .Rows(24).Cells(ColumnPos).Style.BackColor = Color.Red
                    .Rows(24).Cells(ColumnPos).Style.ForeColor = Color.White
                End If

                .Rows(24).Visible = optSelezioneAutomatica.Checked
                Dim CheckboxVuota As Boolean = False
                ' The row 25 cell is replaced with a checkbox cell ticked True, and the entry is
                ' marked as selected to match.
                Dim CellulaCheckBox As New DataGridViewCheckBoxCell(CheckboxVuota)
                .Rows(25).Cells(ColumnPos).ValueType = GetType(Boolean)
                .Rows(25).Cells(ColumnPos) = CellulaCheckBox
                .Rows(25).Cells(ColumnPos).Value = True
                CHILLER_SELEZIONATO(Selezione_Attuale).selezionato = True

                ' The loop runs over rows 0 to 24, because 40 - 16 = 24. The column itself is not
                ' read-only, so the checkbox in row 25 and rows 26–31 stay editable.
                For INP As Integer = 0 To 40 - 16
                    .Rows(INP).Cells(ColumnPos).ReadOnly = True
                Next

                .Rows(26).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).Larghezza
                .Rows(27).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).Profondità
                .Rows(28).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).Altezza
                .Rows(29).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).Peso


                ' HLS units show "--" in row 30. Every other range gets a "P/N" button whose Tag
                ' holds this column's index, so a click handler can find which column it belongs
                ' to.
                Select Case CHILLER_SELEZIONATO(Selezione_Attuale).Gamma
                    Case "HLS"
                        .Rows(30).Cells(ColumnPos).Value = "--"
                    Case Else
                        Dim btn As New DataGridViewButtonCell
                        btn.Value = "P/N"
                        btn.Tag = ColumnPos
                        .Rows(30).Cells(ColumnPos) = btn
                End Select
                ' Row 31 holds the entry ID in a hidden row, so it is kept with the column without
                ' being displayed.
                .Rows(31).Cells(ColumnPos).Value = CHILLER_SELEZIONATO(Selezione_Attuale).ID
                .Rows(31).Visible = False

                ' Fahrenheit mode overwrites the Celsius values already written to rows 6–9, 18,
                ' 19 and 23. Pressure, flow and capacity rows are not touched here.
                If optFarenheit.Checked Then
                    .Rows(6).Cells(ColumnPos).Value = Format(Converti_C_F((CHILLER_SELEZIONATO(Selezione_Attuale).TempIngressoAcqua * 100) / 100), "##0.0")
                    .Rows(7).Cells(ColumnPos).Value = Format(Converti_C_F((CHILLER_SELEZIONATO(Selezione_Attuale).TempUscitaAcqua * 100) / 100), "##0.0")
                    .Rows(8).Cells(ColumnPos).Value = Format(Converti_C_F((CHILLER_SELEZIONATO(Selezione_Attuale).TemperaturaAmbiente * 100) / 100), "##0.0")
                    .Rows(9).Cells(ColumnPos).Value = Format(Converti_C_F((CHILLER_SELEZIONATO(Selezione_Attuale).TemperaturaAmbienteMin * 100) / 100), "##0.0")
                    .Rows(18).Cells(ColumnPos).Value = Format(Converti_C_F(CHILLER_SELEZIONATO(Selezione_Attuale).TempAcquaIngressoCondensatore), "##0.0")
                    .Rows(19).Cells(ColumnPos).Value = Format(Converti_C_F(CHILLER_SELEZIONATO(Selezione_Attuale).TempCondensazione), "##0.0")
                    .Rows(23).Cells(ColumnPos).Value = Format(Converti_C_F(CHILLER_SELEZIONATO(Selezione_Attuale).TempAcquaUscitaCondensatore), "##0.0")
                End If

            End With

            ' Every column in the grid is resized on each call, not only the new one.
            For Each _column As DataGridViewColumn In ChillerGridOutput.Columns
                ChillerGridOutput.AutoResizeColumn(_column.Index)
            Next

            '-------AGGIUNTA DEL CHILLER STESSO NELLA LISTA (CLONATO)---
            Dim chl As New CHILLER
            With chl

                .Modello = CHILLER_SELEZIONATO(Selezione_Attuale).Modello
                .Gamma = CHILLER_SELEZIONATO(Selezione_Attuale).Gamma

                .ResaFrigorifera_kW = CHILLER_SELEZIONATO(Selezione_Attuale).ResaFrigorifera_kW
                .PotenzaAssorbitaCompressore_kW = CHILLER_SELEZIONATO(Selezione_Attuale).PotenzaAssorbitaCompressore_kW
                .PortataAcqua_m3_h = CHILLER_SELEZIONATO(Selezione_Attuale).PortataAcqua_m3_h
                .PerditeDiCaricoAcqua = CHILLER_SELEZIONATO(Selezione_Attuale).PerditeDiCaricoAcqua
                .ResaFrigoriferaRichiesta = CHILLER_SELEZIONATO(Selezione_Attuale).ResaFrigoriferaRichiesta
                .PortataRichiesta = CHILLER_SELEZIONATO(Selezione_Attuale).PortataRichiesta
                .TempIngressoAcqua = CHILLER_SELEZIONATO(Selezione_Attuale).TempIngressoAcqua
                .TempUscitaAcqua = CHILLER_SELEZIONATO(Selezione_Attuale).TempUscitaAcqua


                .TemperaturaAmbiente = CHILLER_SELEZIONATO(Selezione_Attuale).TemperaturaAmbiente
                .TemperaturaAmbienteMin = CHILLER_SELEZIONATO(Selezione_Attuale).TemperaturaAmbienteMin
                .PercentualeDiGlicole = CHILLER_SELEZIONATO(Selezione_Attuale).PercentualeDiGlicole
                .FluidoRaffreddamentoAlCondensatore = CHILLER_SELEZIONATO(Selezione_Attuale).FluidoRaffreddamentoAlCondensatore
                ' The condenser-water fields are copied only when AIR is 0. Otherwise the copy
                ' keeps the defaults of a new CHILLER for those fields.
                If AIR = 0 Then
                    .TempAcquaIngressoCondensatore = CHILLER_SELEZIONATO(Selezione_Attuale).TempAcquaIngressoCondensatore
                    .TempAcquaUscitaCondensatore = CHILLER_SELEZIONATO(Selezione_Attuale).TempAcquaUscitaCondensatore
                    .TempCondensazione = CHILLER_SELEZIONATO(Selezione_Attuale).TempCondensazione
                    .PortataAcquaAlCondensatore_m3_h = CHILLER_SELEZIONATO(Selezione_Attuale).PortataAcquaAlCondensatore_m3_h
                    .PerditeDiCaricoAlCondensatore = CHILLER_SELEZIONATO(Selezione_Attuale).PerditeDiCaricoAlCondensatore
                    .FoulingFactor = CHILLER_SELEZIONATO(Selezione_Attuale).FoulingFactor
                End If
                .AlimentazioneElettrica = CHILLER_SELEZIONATO(Selezione_Attuale).AlimentazioneElettrica
                If opt60Hz.Checked Then
                    ' The value copied from the source has already been converted, so these calls
                    ' find no "50" or "400" left to change.
                    .AlimentazioneElettrica = .AlimentazioneElettrica.Replace("50", "60")
                    .AlimentazioneElettrica = .AlimentazioneElettrica.Replace("400", "460")
                End If

                .NumeroCompressori = CHILLER_SELEZIONATO(Selezione_Attuale).NumeroCompressori
                .NumeroCircuiti = CHILLER_SELEZIONATO(Selezione_Attuale).NumeroCircuiti
                .LivelloPressioneAcustica = CHILLER_SELEZIONATO(Selezione_Attuale).LivelloPressioneAcustica

                .TipoDiPompa = CHILLER_SELEZIONATO(Selezione_Attuale).TipoDiPompa
                .PrevalenzaPompa = CHILLER_SELEZIONATO(Selezione_Attuale).PrevalenzaPompa
                .PressioneDiProgetto = CHILLER_SELEZIONATO(Selezione_Attuale).PressioneDiProgetto

                ' The fan type and the centrifugal fan flow are copied from the source.
                .TipoDiVentilatore = CHILLER_SELEZIONATO(Selezione_Attuale).TipoDiVentilatore
                .PortataVentilatoreCentrifugo = CHILLER_SELEZIONATO(Selezione_Attuale).PortataVentilatoreCentrifugo

                .AttacchiAcqua = CHILLER_SELEZIONATO(Selezione_Attuale).AttacchiAcqua

                .Peso = CHILLER_SELEZIONATO(Selezione_Attuale).Peso
                .Altezza = CHILLER_SELEZIONATO(Selezione_Attuale).Altezza
                .Profondità = CHILLER_SELEZIONATO(Selezione_Attuale).Profondità
                .Larghezza = CHILLER_SELEZIONATO(Selezione_Attuale).Larghezza

                ' The deviation is recomputed from the stored kW capacity, without the HLS 0.99
                ' factor. For example, 105 delivered against 100 requested gives (−100 + 105) /
                ' 100 × 100 = 5. When the requested capacity is 0 or less, both deviation fields
                ' keep their defaults.
                If .ResaFrigoriferaRichiesta > 0 Then
                    .scartoPotenza = ((-CDbl(.ResaFrigoriferaRichiesta) + CDbl(.ResaFrigorifera_kW)) / CDbl(.ResaFrigoriferaRichiesta)) * 100
                    .scartoPotenzaAssoluto = System.Math.Abs(.scartoPotenza)
                End If

            End With
            chl.selezionato = True
            ' The copy, not the source entry, is what goes into MyChlList.
            MyChlList.Add(chl)

        End With


    End Sub


End Class
