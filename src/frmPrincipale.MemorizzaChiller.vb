' Prepares the form's working values for a chiller calculation and stores the chosen chiller.
' AzzeraVariabili clears earlier results and, when AUTOMATICO is 0, sets MYCHILLER's glycol share
' from two temperature curves. RiconvertiDatiOutput copies the Celsius inputs and the fouling
' factor into the working fields. MemorizzaChiller repeats the glycol rule and copies MYCHILLER,
' plus a fan flow from Portate_Aria_Centrifughi when CENTRIFUGAL is 1, into a slot of
' CHILLER_SELEZIONATO. nota reads rows 6 to 9 of each result column in ChillerGridOutput, adds one
' marker to each header and rebuilds lblNota1 from the matching note texts.
Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    Private Sub AzzeraVariabili()
        Dim P_evaporatore, P_condesatore As Double
        Dim QQtot, PID, PIC As Double

        QQtot = 0 : PID = 0 : PIC = 0

        ' Assigning Nothing sets each field to the default of its type, so no value from the
        ' previous calculation is left over.
        MTDcalc = Nothing : MTD = Nothing
        WH2O = Nothing : flowr = Nothing

        QQtot = 0
        PID = 0
        PIC = 0

        Dim PERC_GLI1, PERC_GLI2 As Double
        ' The glycol share is the larger of two curves. The water curve is 0 at TOUTC = 5 and
        ' rises as TOUTC falls: TOUTC = 2 gives 8.0. The ambient curve applies only below zero:
        ' TAMB = -10 gives about 25.0. Both locals start at 0, so TOUTC above 5 with no ambient
        ' below zero gives a share of 0.
        If AUTOMATICO = 0 Then
            If TOUTC <= 5 Then PERC_GLI1 = -2.6666666666666665 * TOUTC + 13.333333333333334

            If TAMB < 0 Then PERC_GLI2 = -0.0367 * TAMB ^ 2 - 2.7333 * TAMB + 1.3334

            ' A negative TAMB_minima lower than TAMB replaces the TAMB result, so the coldest
            ' expected ambient decides the share.
            If TAMB_minima < 0 And TAMB_minima < TAMB Then PERC_GLI2 = -0.0367 * TAMB_minima ^ 2 - 2.7333 * TAMB_minima + 1.3334

            ' On a tie, PERC_GLI2 is taken; the result is the same value either way.
            If PERC_GLI1 > PERC_GLI2 Then
                MYCHILLER.PercentualeDiGlicole = PERC_GLI1
            Else
                MYCHILLER.PercentualeDiGlicole = PERC_GLI2
            End If

            If MYCHILLER.PercentualeDiGlicole Is Nothing Then MYCHILLER.PercentualeDiGlicole = 0

        End If


        PevapLimite = Nothing

        ' Select Case takes the first case that matches, so the shared limits go to the earlier
        ' range. TOUTC = 0 falls in -7 To 0, and TOUTC = 10 falls in 0 To 10.
        Select Case TOUTC
            Case Is < -7
                P_evaporatore = 14 : P_condesatore = 2
            Case -7 To 0
                P_evaporatore = 13 : P_condesatore = 3
            Case 0 To 10
                P_evaporatore = 14 : P_condesatore = 4
            Case Is >= 10
                P_evaporatore = 15 : P_condesatore = 5.5
        End Select

    End Sub

    Private Sub RiconvertiDatiOutput()
        Dim flowr_m3_h As Double
        ' FlussoAria picks the conversion of Flow. Any value other than 0 to 4 leaves flowr_m3_h
        ' at 0. For example, option 1 turns 1000 into about 1073.2, and option 3 turns 1607 into
        ' 1000.
        If FlussoAria = 0 Then flowr_m3_h = Flow                                                            ' Norme europee
        If FlussoAria = 1 Then flowr_m3_h = Flow * 293.15 / 273.15                                          ' dati chiller in flow a 20 gradi      
        If FlussoAria = 2 Then flowr_m3_h = Flow * 293.15 / 16389.0#                                        ' dati chiller standard a 10 mm di prevalenza
        If FlussoAria = 3 Then flowr_m3_h = Flow / 1.607                                                    ' dati chiller standard in kg/h trasformati in m3/h @ 0 ° C
        If FlussoAria = 4 Then flowr_m3_h = Flow / 1.5830967040637491         ' @35 °C 1389 m3/h e 2200 kg/h

        ' Both units copy the Celsius inputs, so TING and TOUT hold Celsius values whichever unit
        ' is shown. Any other unit string leaves them unchanged.
        Select Case UnitàTemperatura
            Case "°C"
                TING = TINGC
                TOUT = TOUTC
                TAMB = TAMB
                ' modifica del 01/06/09 il calcolo viene fatto a tacole fisse uguali ad ICEBERG
                If OptCondensazioneAcqua.Checked = True Then
                    TUSAC = TUSAC
                    TC = TCC
                End If

            Case "°F"
                TING = TINGC
                TOUT = TOUTC
                TAMB = TAMB
                ' modifica del 01/06/09 il calcolo viene fatto a tacole fisse uguali ad ICEBERG

                If OptCondensazioneAcqua.Checked = True Then
                    TUSAC = TUSAC
                    TC = TCC
                End If

        End Select

        If OptCondensazioneAcqua.Checked = True Then
            ' Only the water-cooled condenser sets fouling and FF. Index 1 divides FFC by 0.2048,
            ' so 0.1024 becomes 0.5. Index 2 scales FFC by 0.86. Any other index, including no
            ' selection, keeps the previous fouling and FF.
            Select Case Combo1_7.SelectedIndex
                Case 0
                    fouling = 0
                    FF = FFC
                Case 1
                    fouling = 1
                    FF = FFC / 0.2048
                Case 2 : fouling = 2 : FF = FFC * 0.86
            End Select
        End If

        UR = UMREL


    End Sub

    ''' <summary>
    ''' Copies the current chiller data into slot Selezione_Attuale of CHILLER_SELEZIONATO after
    ''' recomputing its glycol share. The slot follows the grid's columns, so the array grows
    ''' with them.
    ''' </summary>
    Private Sub MemorizzaChiller(ByVal Selezione_Attuale As Integer)
        ' UBound needs CHILLER_SELEZIONATO to be allocated already. ReDim Preserve grows the array
        ' up to the requested slot and keeps earlier entries.
        If Selezione_Attuale > UBound(CHILLER_SELEZIONATO) Then ReDim Preserve CHILLER_SELEZIONATO(Selezione_Attuale)
        ' Slots added by ReDim are Nothing, so each one gets a CHILLER before its properties are
        ' written.
        If CHILLER_SELEZIONATO(Selezione_Attuale) Is Nothing Then CHILLER_SELEZIONATO(Selezione_Attuale) = New CHILLER
        Dim NewChiller As CHILLER = MYCHILLER
        Dim c1, c2 As Double
        Dim TESTO_LINEA As String

        ' A share with no value is treated as 0 before TCongelamento receives it.
        If NewChiller.PercentualeDiGlicole Is Nothing Then
            NewChiller.PercentualeDiGlicole = 0
        End If
        TCongelamento(NewChiller.PercentualeDiGlicole)

        ' This runs only when AUTOMATICO is 0, so an automatic selection keeps the share it was
        ' selected with. The first TCongelamento call sees the old share, the second the new one.
        If AUTOMATICO = 0 Then
            ' These are the same curves and tie rule as in AzzeraVariabili. For example, TOUTC =
            ' -1 and TAMB = 3 give c1 = 16.0 and c2 = 0, so 16.0 is stored.
            If TOUTC <= 5 Then c1 = -2.6666666666666665 * TOUTC + 13.333333333333334
            If TAMB < 0 Then c2 = -0.0367 * TAMB ^ 2 - 2.7333 * TAMB + 1.3334

            If TAMB_minima < 0 And TAMB_minima < TAMB Then c2 = -0.0367 * TAMB_minima ^ 2 - 2.7333 * TAMB_minima + 1.3334

            If c1 > c2 Then
                NewChiller.PercentualeDiGlicole = c1
            Else
                NewChiller.PercentualeDiGlicole = c2
            End If
        End If

        If NewChiller.PercentualeDiGlicole Is Nothing Then
            NewChiller.PercentualeDiGlicole = 0
        End If

        TCongelamento(NewChiller.PercentualeDiGlicole)

        CHILLER_SELEZIONATO(Selezione_Attuale).selezionato = NewChiller.selezionato
        CHILLER_SELEZIONATO(Selezione_Attuale).Gamma = NewChiller.Gamma
        CHILLER_SELEZIONATO(Selezione_Attuale).Modello = NewChiller.Modello + TESTO_LINEA
        CHILLER_SELEZIONATO(Selezione_Attuale).ResaFrigorifera_kW = NewChiller.ResaFrigorifera_kW
        CHILLER_SELEZIONATO(Selezione_Attuale).PotenzaAssorbitaCompressore_kW = NewChiller.PotenzaAssorbitaCompressore_kW
        CHILLER_SELEZIONATO(Selezione_Attuale).PortataAcqua_m3_h = NewChiller.PortataAcqua_m3_h
        CHILLER_SELEZIONATO(Selezione_Attuale).PerditeDiCaricoAcqua = NewChiller.PerditeDiCaricoAcqua
        CHILLER_SELEZIONATO(Selezione_Attuale).ResaFrigoriferaRichiesta = NewChiller.ResaFrigoriferaRichiesta
        CHILLER_SELEZIONATO(Selezione_Attuale).PortataRichiesta = NewChiller.PortataRichiesta
        CHILLER_SELEZIONATO(Selezione_Attuale).TempIngressoAcqua = NewChiller.TempIngressoAcqua
        CHILLER_SELEZIONATO(Selezione_Attuale).TempUscitaAcqua = NewChiller.TempUscitaAcqua
        CHILLER_SELEZIONATO(Selezione_Attuale).TemperaturaAmbiente = NewChiller.TemperaturaAmbiente
        CHILLER_SELEZIONATO(Selezione_Attuale).TemperaturaAmbienteMin = NewChiller.TemperaturaAmbienteMin
        CHILLER_SELEZIONATO(Selezione_Attuale).PercentualeDiGlicole = NewChiller.PercentualeDiGlicole
        CHILLER_SELEZIONATO(Selezione_Attuale).FluidoRaffreddamentoAlCondensatore = NewChiller.FluidoRaffreddamentoAlCondensatore

        ' The condenser fields are copied only when AIR is 0. The outlet temperature comes from
        ' the form's TUSAC, not from NewChiller. The condenser flow is divided by 1000, so 12000
        ' is stored as 12.
        If AIR = 0 Then
            CHILLER_SELEZIONATO(Selezione_Attuale).TempAcquaIngressoCondensatore = NewChiller.TempAcquaIngressoCondensatore
            CHILLER_SELEZIONATO(Selezione_Attuale).TempAcquaUscitaCondensatore = TUSAC
            CHILLER_SELEZIONATO(Selezione_Attuale).TempCondensazione = NewChiller.TempCondensazione
            CHILLER_SELEZIONATO(Selezione_Attuale).PortataAcquaAlCondensatore_m3_h = NewChiller.PortataAcquaAlCondensatore_m3_h / 1000
            CHILLER_SELEZIONATO(Selezione_Attuale).PerditeDiCaricoAlCondensatore = NewChiller.PerditeDiCaricoAlCondensatore
            CHILLER_SELEZIONATO(Selezione_Attuale).FoulingFactor = NewChiller.FoulingFactor
        End If

        ' MYCHILLER's centrifugal fan flow is first set from the form's indice and
        ' PREV_CENTRIFUGHI_PASCAL fields; then flow and pressure are copied from NewChiller.
        If CENTRIFUGAL = 1 Then
            MYCHILLER.PortataVentilatoreCentrifugo = Portate_Aria_Centrifughi(indice, PREV_CENTRIFUGHI_PASCAL)
            CHILLER_SELEZIONATO(Selezione_Attuale).PortataVentilatoreCentrifugo = NewChiller.PortataVentilatoreCentrifugo
            CHILLER_SELEZIONATO(Selezione_Attuale).PrevalenzaVentilatoreCentrifugo = NewChiller.PrevalenzaVentilatoreCentrifugo
        End If

        CHILLER_SELEZIONATO(Selezione_Attuale).AlimentazioneElettrica = NewChiller.AlimentazioneElettrica
        CHILLER_SELEZIONATO(Selezione_Attuale).NumeroCompressori = NewChiller.NumeroCompressori
        CHILLER_SELEZIONATO(Selezione_Attuale).NumeroCircuiti = NewChiller.NumeroCircuiti
        CHILLER_SELEZIONATO(Selezione_Attuale).LivelloPressioneAcustica = NewChiller.LivelloPressioneAcustica
        CHILLER_SELEZIONATO(Selezione_Attuale).TipoDiPompa = NewChiller.TipoDiPompa
        CHILLER_SELEZIONATO(Selezione_Attuale).PrevalenzaPompa = NewChiller.PrevalenzaPompa
        CHILLER_SELEZIONATO(Selezione_Attuale).PressioneDiProgetto = NewChiller.PressioneDiProgetto
        CHILLER_SELEZIONATO(Selezione_Attuale).FluidoRaffreddamentoAlCondensatore = NewChiller.FluidoRaffreddamentoAlCondensatore
        CHILLER_SELEZIONATO(Selezione_Attuale).TipoDiVentilatore = NewChiller.TipoDiVentilatore
        CHILLER_SELEZIONATO(Selezione_Attuale).AttacchiAcqua = NewChiller.AttacchiAcqua
        CHILLER_SELEZIONATO(Selezione_Attuale).Frequenza = NewChiller.Frequenza
        CHILLER_SELEZIONATO(Selezione_Attuale).Peso = NewChiller.Peso
        CHILLER_SELEZIONATO(Selezione_Attuale).Altezza = NewChiller.Altezza
        CHILLER_SELEZIONATO(Selezione_Attuale).Profondità = NewChiller.Profondità
        CHILLER_SELEZIONATO(Selezione_Attuale).Larghezza = NewChiller.Larghezza
        CHILLER_SELEZIONATO(Selezione_Attuale).CapacitàSerbatoio = NewChiller.CapacitàSerbatoio
        ' The refrigerant is always stored as this fixed string, whatever NewChiller holds.
        CHILLER_SELEZIONATO(Selezione_Attuale).TipoRefrigerante = "R407C"
        CHILLER_SELEZIONATO(Selezione_Attuale).TipoSelezione = NewChiller.TipoSelezione
        CHILLER_SELEZIONATO(Selezione_Attuale).scartoPotenzaAssoluto = NewChiller.scartoPotenzaAssoluto
        CHILLER_SELEZIONATO(Selezione_Attuale).scartoPotenza = NewChiller.scartoPotenza
        CHILLER_SELEZIONATO(Selezione_Attuale).ID = NewChiller.ID


        NewChiller = Nothing

    End Sub

    Private Sub nota()
        ' All note flags are cleared first. A grid with two or fewer columns then leaves the sub
        ' at once, without rebuilding lblNota1 or resizing columns, so the label keeps its earlier
        ' text.
        Ncptvisible = False
        Nlat10visible = False
        Ncptlat10visible = False
        Nlat20visible = False
        Ncptlat20visible = False
        NLWisible = False
        Nlat10LWvisible = False
        Nlat20LWvisible = False

        If ChillerGridOutput.Columns.Count <= 2 Then Exit Sub

        Dim cpt As Double
        Dim tamb As Double
        Dim portnomx As Double
        Dim potnomx As Double

        ' Columns 0 and 1 are never examined. Each column from index 2 on is tested on its own.
        For i As Integer = 2 To ChillerGridOutput.Columns.Count - 1
            With ChillerGridOutput
                ' A column whose values cannot be read is skipped and gets no marker.
                Try
                    ' Assigning a cell Value to a Double converts it implicitly. An empty or
                    ' non-numeric cell throws, which is caught below.
                    portnomx = .Rows(6).Cells(i).Value
                    potnomx = .Rows(7).Cells(i).Value
                    cpt = .Rows(8).Cells(i).Value            ' temperatura evaporazione
                    tamb = .Rows(9).Cells(i).Value            ' temperatura ingresso acqua

                Catch ex As Exception
                    Continue For
                End Try

                ' The branches are tried in order and the first match wins, so a column gets at
                ' most one marker. Removing the marker before appending it keeps repeated calls
                ' from stacking it. For example, cpt = -5, tamb = 8 and potnomx = 6 fail branch a
                ' (potnomx is not below 5) and match b.
                If tamb >= 5 And potnomx > 0 And potnomx < 5 Then
                    Ncptvisible = True

                    .Columns(i).HeaderText = .Columns(i).HeaderText.Replace(" (*a)", "")
                    .Columns(i).HeaderText = .Columns(i).HeaderText & " (*a)"
                ElseIf ((cpt < 5 And cpt >= -10) Or (tamb < 5 And tamb >= -10)) And potnomx >= 5 Then
                    Nlat10visible = True

                    .Columns(i).HeaderText = .Columns(i).HeaderText.Replace(" (*b)", "")
                    .Columns(i).HeaderText = .Columns(i).HeaderText & " (*b)"
                ElseIf ((cpt < 5 And cpt >= -10) Or (tamb < 5 And tamb >= -10)) And (potnomx > 0 And potnomx < 5) Then
                    Ncptlat10visible = True

                    .Columns(i).HeaderText = .Columns(i).HeaderText.Replace(" (*c)", "")
                    .Columns(i).HeaderText = .Columns(i).HeaderText & " (*c)"
                ElseIf ((cpt < -10 And cpt >= -20) Or (tamb < -10 And tamb >= -20)) And potnomx >= 5 Then

                    .Columns(i).HeaderText = .Columns(i).HeaderText.Replace(" (*d)", "")
                    .Columns(i).HeaderText = .Columns(i).HeaderText & " (*d)"

                    Nlat20visible = True
                ElseIf ((cpt < -10 And cpt >= -20) Or (tamb < -10 And tamb >= -20)) And (potnomx > 0 And potnomx < 5) Then

                    .Columns(i).HeaderText = .Columns(i).HeaderText.Replace(" (*e)", "")
                    .Columns(i).HeaderText = .Columns(i).HeaderText & " (*e)"

                    Ncptlat20visible = True
                ElseIf ((cpt < 5 And cpt >= -10) Or (tamb < 5 And tamb >= -10)) And potnomx <= 0 Then

                    .Columns(i).HeaderText = .Columns(i).HeaderText.Replace(" (*f)", "")
                    .Columns(i).HeaderText = .Columns(i).HeaderText & " (*f)"

                    Nlat10LWvisible = True
                ElseIf ((cpt < -10 And cpt >= -20) Or (tamb < -10 And tamb >= -20)) And potnomx <= 0 Then

                    .Columns(i).HeaderText = .Columns(i).HeaderText.Replace(" (*g)", "")
                    .Columns(i).HeaderText = .Columns(i).HeaderText & " (*g)"
                    Nlat20LWvisible = True
                ElseIf potnomx <= 0 Then

                    .Columns(i).HeaderText = .Columns(i).HeaderText.Replace(" (*h)", "")
                    .Columns(i).HeaderText = .Columns(i).HeaderText & " (*h)"
                    NLWisible = True

                End If
            End With
        Next
        ' Each note text is added at most once, however many columns set its flag. The order of
        ' the texts is fixed by these lines, not by the order of the columns.
        lblNota1.Text = ""
        If Nlat10visible = True Then lblNota1.Text += nota_Lat10
        If Nlat20visible = True Then lblNota1.Text += nota_Lat20
        If NLWisible = True Then lblNota1.Text += nota_LW
        If Nlat10LWvisible = True Then lblNota1.Text += nota_Lat10LW
        If Nlat20LWvisible = True Then lblNota1.Text += nota_Lat20LW

        If Ncptvisible = True Then lblNota1.Text += nota_CPT
        If Ncptlat10visible = True Then lblNota1.Text += nota_CPT_lat10
        If Ncptlat20visible = True Then lblNota1.Text += nota_CPT_lat20

        ' Ridimensionamento colonne DataGrid
        For Each col As DataGridViewColumn In ChillerGridOutput.Columns
            ' Headers may have grown by a marker, so every column is resized to fit its new text.
            ChillerGridOutput.AutoResizeColumn(col.Index)
        Next

    End Sub

    Private Function Portate_Aria_Centrifughi(ByVal indice As Integer, ByVal PREV_CENTRIFUGHI_PASCAL As Double) As Double
        ' Any indice not listed returns 0. Each listed size gives a flow that falls linearly as
        ' pressure rises. For example, indice 29 at 100 Pa gives -2135.2 + 13470.4 = 11335.2.
        ' Sizes 183 and 230 share the same line.
        Dim Portata As Double = 0
        ' Variabile utilizzata per l'inserimento delle portate dei centrifughi
        Select Case indice
            Case 29
                Portata = (-21.352 * PREV_CENTRIFUGHI_PASCAL) + 13470.4
            Case 39
                Portata = (-27.343 * PREV_CENTRIFUGHI_PASCAL) + 17321.74
            Case 46
                Portata = (-18.997 * PREV_CENTRIFUGHI_PASCAL) + 15039.52
            Case 57
                Portata = (-28.762 * PREV_CENTRIFUGHI_PASCAL) + 23152.4
            Case 76
                Portata = (-48.134 * PREV_CENTRIFUGHI_PASCAL) + 30313.4
            Case 90
                Portata = (-47.776 * PREV_CENTRIFUGHI_PASCAL) + 29977.6
            Case 116
                Portata = (-54.652 * PREV_CENTRIFUGHI_PASCAL) + 31865.2
            Case 150
                Portata = (-114.44 * PREV_CENTRIFUGHI_PASCAL) + 67599.2
            Case 183
                Portata = (-106.9 * PREV_CENTRIFUGHI_PASCAL) + 65242
            Case 230
                Portata = (-106.9 * PREV_CENTRIFUGHI_PASCAL) + 65242
        End Select
        ' The result also goes into the form field Portata_aria_centrifughi and into
        ' MYCHILLER.PortataVentilatoreCentrifugo, so calling this function changes shared state as
        ' well as returning a value.
        Portata_aria_centrifughi = Portata
        Portate_Aria_Centrifughi = Portata

        MYCHILLER.PortataVentilatoreCentrifugo = Portata_aria_centrifughi
    End Function

End Class
