''' <summary>
''' Computes how a selected chiller model performs and stores the results in MYCHILLER and in shared
''' module-level variables. CalcolaChiller is the entry point. It first loads inputs with
''' Passaggio_variabili_input. It then either runs the iterative ICE solver or, for the ICEP and
''' ICEPW families, fills results straight from a TableICEP row plus interpolated correction data.
''' The iterative path alternates Convergenza passes on condenser pressure, on a water flow or
''' temperature, and on suction pressure, while Aggiornamento_Calcolo_ICE recomputes the model,
''' CalcolaErrore measures relative errors and ControlloConvergenza decides whether the result is
''' accepted. The two Controlla_Pressione routines clamp pressures to their limits and raise flags
''' that can end a pass early, and Passaggio_variabili_output copies the solver's working values
''' into MYCHILLER.
''' </summary>
Module Funzioni

    'Variabili che dicono come è stato installato il chiller
    Public TableICEP As DataTable
    Public TableFattoriConversione As DataTable
    ''' <summary>
    ''' Starts at 1 and is not changed by the code in this module.
    ''' </summary>
    Public FattoreConversioneTipoOlio As Double = 1
    ''' <summary>
    ''' Oil type key that CALCOLAICEP uses to filter the oil performance points, the oil properties
    ''' and the pressure drop rows.
    ''' </summary>
    Public IdTipoOlio As Integer = 3
    ''' <summary>
    ''' Overwritten by CALCOLAICEP with the ID of the matched TableICEP row, then used as the
    ''' machine key for the oil table queries that follow.
    ''' </summary>
    Public IDModello As Integer = 1

    ''' <summary>
    ''' frequenza60 is passed on to MODELLI_ICE and CALCOLAICEPW only; CALCOLAICEP is called without
    ''' it, so ICEP results do not depend on it.
    ''' </summary>
    Sub CalcolaChiller(Optional ByVal frequenza60 As Boolean = False)

        ' Must run first, because the solver works on the copied working variables rather than on
        ' the raw inputs.
        Passaggio_variabili_input()

        ' These flags make the first Controlla_Pressione_Evaporazione call of this run pull
        ' suction pressure 0.5 below its limit instead of clamping it and marking the evaporator
        ' converged.
        ValoreIniziale_Pasp = True
        ValoreIniziale_Pmand = True

        'selezione il verso del calcolo
        With MYCHILLER
            Select Case .Gamma
                Case "ICE", "HLS", "PCW"
                    ' PCW is rewritten to ICE on MYCHILLER itself, so after this call the model's
                    ' Gamma reads ICE and the final SALTA test treats it as ICE.
                    If .Gamma = "PCW" Then .Gamma = "ICE"
                    MODELLI_ICE(.indice, frequenza60)
                    CalcolaCostanti_ICE()
                    ' First guesses depend on exchanger geometry: plate exchangers use the ICEPext
                    ' variant.
                    If Geometria = "Piastre" Then
                        Valori_Primo_Tentativo_ICEPext(.indice)
                    Else
                        Valori_Primo_Tentativo_ICE(.indice)
                    End If
                    'questo ora conta perchè ci siamo trovati valori di primo tentativo sballati
                    ConvergenzaEvaporatoreOK = False
                    Controlla_Pressione_Evaporazione()
                    ConvergenzaCondensatoreOK = False
                    Controlla_Pressione_Condensazione()
                    ' Only after the model is recomputed from the clamped first guesses are the
                    ' relative errors valid for ControlloConvergenza.
                    Aggiornamento_Calcolo_ICE()
                    CalcolaErrore()
                    ControlloConvergenza()
                Case "ICEP"
                    ' ICEP and ICEPW take their results from table data, not from iteration, so
                    ' SALTA forces ConvergenzaRaggiunta to True and the loop below is skipped.
                    CALCOLAICEP(.indice, "ICEP")
                    ControlloConvergenza(SALTA:=True)
                Case "ICEPW"
                    ' The AIR global is turned into the Boolean that makes CALCOLAICEPW apply its
                    ' ambient-dependent FattoreGlicole.
                    If AIR = 1 Then
                        CALCOLAICEPW(.indice, True, frequenza60)
                    Else
                        CALCOLAICEPW(.indice, False, frequenza60)
                    End If
                    ControlloConvergenza(SALTA:=True)
                Case Else
            End Select
        End With
        'CAlcolo dell'errore relativo e convergenza - Convergenza(s)

        If ConvergenzaRaggiunta = False Then

            ' Runs up to 10 passes. Each pass works on the condenser (TipoConvergenza 1), then the
            ' compressor capacity balance (2), then the evaporator (3). Setting h to 10 before
            ' jumping to the Next makes the loop end, because Next raises h to 11.
            For h = 1 To 10

                ' A condenser already clamped at PcondLimite is not iterated again.
                If ConvergenzaCondensatoreOK = True Then GoTo salta1

                ' Convergenza reads TipoConvergenza to decide which pressure clamp ends its search
                ' early.
                TipoConvergenza = 1
                CalcolaErrore()
                If Err_Cond <= 0.01 Then GoTo salta1

                ' Starting step is 1% of the discharge pressure and the stop step is 1% of that.
                ' For example, 20 bara gives Passo 0.2 and PassoFinale 0.002.
                Passo = Pressione_mand_compress_bara / 100
                PassoFinale = Passo / 100

                ' Condenser pressure is only searched for air-cooled units, where MTD_MTDcalc is
                ' the ratio to drive to 1; with AIR other than 1 the step is skipped.
                If AIR = 1 Then
                    Convergenza(MTD_MTDcalc, Pressione_mand_compress_bara, Passo, PassoFinale, 1, 16)
                End If

                CalcolaErrore()
                ControlloConvergenza()
                ' Once accepted, the remaining stages and passes are skipped.
                If ConvergenzaRaggiunta = True Then h = 10 : GoTo salta3
                ' The model is recomputed twice after each stage, as it is around every trial step
                ' in Convergenza.
                Aggiornamento_Calcolo_ICE()
                Aggiornamento_Calcolo_ICE()
salta1:
                ' The capacity balance stage runs even when the condenser stage was skipped.
                TipoConvergenza = 2
                If Err_Compr <= 0.01 Then GoTo salta2

                ' The first of these three input boxes that is hidden picks the variable searched:
                ' water flow, then evaporator inlet temperature, then outlet temperature. If all
                ' three are visible, nothing is searched in this stage.
                If frmPrincipale.MaskEdBox_0.Visible = False Then
                    ' Above 35 °C ambient the flow step is finer. For 5000 l/h, Passo is 10 and
                    ' PassoFinale 0.02, against 100 and 2 at lower ambient.
                    If TAMB > 35 Then
                        Passo = Portata_acqua_l_h / 500
                        PassoFinale = Passo / 500
                    Else
                        Passo = Portata_acqua_l_h / 50
                        PassoFinale = Passo / 50
                    End If

                    Convergenza(PResaNeces_PResaDisp, Portata_acqua_l_h, Passo, PassoFinale, 1)
                ElseIf frmPrincipale.MaskEdBox_3.Visible = False Then
                    Passo = Temp_ingr_acqua_evap_C / 100
                    PassoFinale = Passo / 100

                    Convergenza(PResaNeces_PResaDisp, Temp_ingr_acqua_evap_C, Passo, PassoFinale, 1)
                ElseIf frmPrincipale.MaskEdBox_6.Visible = False Then
                    Passo = Temp_usc_acqua_evap_C / 100
                    PassoFinale = Passo / 100

                    Convergenza(PResaNeces_PResaDisp, Temp_usc_acqua_evap_C, Passo, PassoFinale, 1)
                End If
                CalcolaErrore()
                ControlloConvergenza()
                If ConvergenzaRaggiunta = True Then h = 10
                If ConvergenzaRaggiunta = True Then GoTo salta3
                Aggiornamento_Calcolo_ICE()
                Aggiornamento_Calcolo_ICE()
salta2:
                ' Both salta and salta3 mark the end of the pass, so a clamped evaporator and an
                ' error at or below 0.01 both end the pass without searching.
                TipoConvergenza = 3
                If ConvergenzaEvaporatoreOK = True Then GoTo salta
                If Err_Evap <= 0.01 Then GoTo salta3

                ' With cold inlet water (10 °C or less) or hot ambient (over 35 °C), suction
                ' pressure moves in 0.1% steps instead of 1%. For example, 4 bara gives Passo
                ' 0.004 instead of 0.04.
                If TINGC <= 10 Or TAMB > 35 Then
                    Passo = Pressione_aspiraz_compress_bara / 1000
                    PassoFinale = Passo / 1000
                Else
                    Passo = Pressione_aspiraz_compress_bara / 100
                    PassoFinale = Passo / 100
                End If

                ' Ksneces_KSdisp is driven toward 1 by changing suction pressure.
                Convergenza(Ksneces_KSdisp, Pressione_aspiraz_compress_bara, Passo, PassoFinale, 1, 15)
                CalcolaErrore()
                ControlloConvergenza()
                If ConvergenzaRaggiunta = True Then h = 10 : GoTo salta3
                Aggiornamento_Calcolo_ICE()
                Aggiornamento_Calcolo_ICE()
salta:
salta3:
            Next h

        End If
        ' The final check can show the no-effect message. It does so only when FineCalcolo is True
        ' and AUTOMATICO is 0. ICEP and ICEPW skip it, as above, since their errors are not computed.
        ControlloConvergenza(SALTA:=(MYCHILLER.Gamma = "ICEP" Or MYCHILLER.Gamma = "ICEPW"))
    End Sub

    ''' <summary>
    ''' Works out ICEP capacity and compressor power by interpolating oil performance points in
    ''' inlet oil temperature and ambient temperature. It then derives the required flow from oil
    ''' density and heat capacity, and the pressure drop from a reference flow. The family and
    ''' freq60 parameters are not read; the row filter always uses Famiglia 'ICEP'.
    ''' </summary>
    Sub CALCOLAICEP(ByVal INDICE As Integer, ByVal family As String, Optional ByVal freq60 As Boolean = False)

        ' With no matching row the sub returns at once and leaves MYCHILLER as it was.
        Dim sRowZero() As DataRow = TableICEP.Select("Famiglia='ICEP' AND indice=" & INDICE)
        If sRowZero.Count = 0 Then Exit Sub

        IDModello = sRowZero(0)("ID")


        With MYCHILLER


            .ID = IDModello
            ' Results are zeroed first, so any exception in the lookups below leaves zero capacity
            ' and power rather than values from an earlier model.
            .ResaFrigorifera_kW = 0
            Resa_frig_compress_kW = 0
            .PotenzaAssorbitaCompressore_kW = 0
            Pot_ass_compress_kW = 0
            ' Stored as supply voltage and frequency joined by a slash.
            .AlimentazioneElettrica = sRowZero(0)("AlimentazioneElettrica") & "/" & sRowZero(0)("Frequenza")
            .FluidoRaffreddamentoAlCondensatore = sRowZero(0)("FluidoAlCondensatore")
            .NumeroCompressori = sRowZero(0)("Compressori")
            .NumeroCircuiti = sRowZero(0)("Circuiti")
            .LivelloPressioneAcustica = sRowZero(0)("LivelloSonoro")
            .Altezza = sRowZero(0)("altezza")
            .Larghezza = sRowZero(0)("larghezza")
            .Profondità = sRowZero(0)("profondita")
            .Peso = sRowZero(0)("peso")


            'pressioni disponibili
            Select Case IndicePompaSelezionata

                ' Pump choices 1 to 3 all read the same PrevalenzaDisponibile column here; only
                ' the TipoDiPompa label differs. An index outside 0 to 3 leaves both pump fields
                ' unchanged.
                Case 0

                    .TipoDiPompa = "NO PUMP"
                    Prevalenza_NoPump = "NO PUMP"
                    .PrevalenzaPompa = Prevalenza_NoPump

                Case 1

                    .TipoDiPompa = "1.5 Bar"
                    .PrevalenzaPompa = sRowZero(0)("PrevalenzaDisponibile")

                Case 2

                    .TipoDiPompa = "3 Bar (std)"
                    .PrevalenzaPompa = sRowZero(0)("PrevalenzaDisponibile")

                Case 3

                    .TipoDiPompa = "5 Bar"
                    .PrevalenzaPompa = sRowZero(0)("PrevalenzaDisponibile")

            End Select
            'pressioni disponibili

            .PressioneDiProgetto = sRowZero(0)("PressMax")

            'Calcolo resa e potenza assorbita

            Dim FattorOlioLiquido As Double = 1
            Dim KOlio As Double = 1

            'COLLEGAMENTO AFRONT DATABSE

            Dim TabellaPuntiOlio As DataTable
            Dim sRowPunti() As DataRow


            ' The inlet temperature is clamped to 30–45 and written back into MYCHILLER, so the
            ' caller's value changes. The outlet is then forced to 10 below the inlet.
            Dim TemperaturaAmbiente As Double = .TemperaturaAmbiente
            If .TempIngressoAcqua < 30 Then .TempIngressoAcqua = 30
            If .TempIngressoAcqua > 45 Then .TempIngressoAcqua = 45
            .TempUscitaAcqua = .TempIngressoAcqua - 10


            Dim _TIN As Double = .TempIngressoAcqua
            Dim _TOUT As Double = .TempUscitaAcqua
            Dim TemperaturaIngressoOlio As Double
            Dim TemperaturaIngressoOlio2 As Double

            ' Grid points in inlet temperature are the lower multiple of 10 and 5 above it. An
            ' inlet of 33 gives 30 and 35; an inlet of 45 gives 40 and 45.
            TemperaturaIngressoOlio = Math.Floor(_TIN / 10) * 10
            TemperaturaIngressoOlio2 = TemperaturaIngressoOlio + 5
            Dim TemperaturaIngressoOlioMatrice As Double = TemperaturaIngressoOlio
            Dim TemperaturaIngressoOlioMatrice2 As Double = TemperaturaIngressoOlio2
            ' Grid points in ambient temperature are the lower multiple of 10 and 10 above it. An
            ' ambient of 27 gives 20 and 30.
            Dim TemperaturaAmbienteMatriceOlio As Double = Math.Floor(TemperaturaAmbiente / 10) * 10
            Dim TemperaturaAmbienteOlio As Double = TemperaturaAmbienteMatriceOlio
            Dim TemperaturaAmbienteMatriceOlio2 As Double = TemperaturaAmbienteMatriceOlio + 10
            Dim TemperaturaAmbienteOlio2 As Double = TemperaturaAmbienteMatriceOlio2

            ' MODELLI MINI ICEF (cambio fluido)

            Dim IdOlio As Integer = Funzioni.IdTipoOlio

            ' Loads the performance points for this oil type and machine. Each of the four Select
            ' calls below needs at least one matching row, or indexing sRowPunti(0) throws.
            Dim AdapterPuntiOlio As New ChillerDataSetTableAdapters.tbl_puntiOlioTableAdapter
            TabellaPuntiOlio = AdapterPuntiOlio.GetDataByTipoOlioAndMacchina(IdOlio, IDModello)
            ' First corner: lower inlet, lower ambient.
            sRowPunti = TabellaPuntiOlio.Select("Temperatura_Ingresso_Olio=" & TemperaturaIngressoOlio & " AND Temperatura_Ambiente=" & TemperaturaAmbienteMatriceOlio)
            Dim condizioneChillerPrincipaleOlioUno As DataRow = sRowPunti(0)
            Dim PuntoOlioUnoUno As New PuntiMatriceOlio(condizioneChillerPrincipaleOlioUno("Temperatura_Ingresso_Olio"), condizioneChillerPrincipaleOlioUno("Temperatura_Uscita_Olio"), condizioneChillerPrincipaleOlioUno("Temperatura_Ambiente"), condizioneChillerPrincipaleOlioUno("PotenzaResa"), condizioneChillerPrincipaleOlioUno("PotenzaAssorbitaVentilatore"), condizioneChillerPrincipaleOlioUno("PotenzaAssorbitaCompressore"), condizioneChillerPrincipaleOlioUno("PotenzaAssorbita"))

            ' Second corner: upper inlet, lower ambient.
            sRowPunti = TabellaPuntiOlio.Select("Temperatura_Ingresso_Olio=" & TemperaturaIngressoOlio2 & " AND Temperatura_Ambiente=" & TemperaturaAmbienteOlio)
            Dim condizioneChillerPrincipaleOlioDue As DataRow = sRowPunti(0)
            Dim PuntoOlioUnoDue As New PuntiMatriceOlio(condizioneChillerPrincipaleOlioDue("Temperatura_Ingresso_Olio"), condizioneChillerPrincipaleOlioDue("Temperatura_Uscita_Olio"), condizioneChillerPrincipaleOlioDue("Temperatura_Ambiente"), condizioneChillerPrincipaleOlioDue("PotenzaResa"), condizioneChillerPrincipaleOlioDue("PotenzaAssorbitaVentilatore"), condizioneChillerPrincipaleOlioDue("PotenzaAssorbitaCompressore"), condizioneChillerPrincipaleOlioDue("PotenzaAssorbita"))

            ' Third corner: upper inlet, upper ambient.
            sRowPunti = TabellaPuntiOlio.Select("Temperatura_Ingresso_Olio=" & TemperaturaIngressoOlioMatrice2 & " AND Temperatura_Ambiente=" & TemperaturaAmbienteOlio2)
            Dim condizioneChillerSecondariaOlioUno As DataRow = sRowPunti(0)
            Dim PuntoOlioDueUno As New PuntiMatriceOlio(condizioneChillerSecondariaOlioUno("Temperatura_Ingresso_Olio"), condizioneChillerSecondariaOlioUno("Temperatura_Uscita_Olio"), condizioneChillerSecondariaOlioUno("Temperatura_Ambiente"), condizioneChillerSecondariaOlioUno("PotenzaResa"), condizioneChillerSecondariaOlioUno("PotenzaAssorbitaVentilatore"), condizioneChillerSecondariaOlioUno("PotenzaAssorbitaCompressore"), condizioneChillerSecondariaOlioUno("PotenzaAssorbita"))

            ' Fourth corner: lower inlet, upper ambient.
            sRowPunti = TabellaPuntiOlio.Select("Temperatura_Ingresso_Olio=" & TemperaturaIngressoOlioMatrice & " AND Temperatura_Ambiente=" & TemperaturaAmbienteMatriceOlio2)
            Dim condizioneChillerSecondaria As DataRow = sRowPunti(0)
            Dim PuntoOlioDue As New PuntiMatriceOlio(condizioneChillerSecondaria("Temperatura_Ingresso_Olio"), condizioneChillerSecondaria("Temperatura_Uscita_Olio"), condizioneChillerSecondaria("Temperatura_Ambiente"), condizioneChillerSecondaria("PotenzaResa"), condizioneChillerSecondaria("PotenzaAssorbitaVentilatore"), condizioneChillerSecondaria("PotenzaAssorbitaCompressore"), condizioneChillerSecondaria("PotenzaAssorbita"))

            ' quindi interpolere con tre matrici
            Dim myMatriceRiferimento1 As New PuntiMatriceOlio
            Dim myMatriceRiferimento2 As New PuntiMatriceOlio
            Dim myMatriceFinale As New PuntiMatriceOlio


            ' Bilinear interpolation, inlet first. At the lower ambient, each value is
            ' interpolated between the lower and upper inlet points. With inlet 33 between 30 and
            ' 35, the result lies 60% of the way from the 30 row to the 35 row.
            With myMatriceRiferimento1
                .Te_in = _TIN
                .Te_out = _TOUT
                .Te_amb = PuntoOlioUnoUno.Te_amb
                .pt_res = InterpolaLineare(.Te_in, PuntoOlioUnoUno.Te_in, PuntoOlioUnoUno.pt_res, PuntoOlioUnoDue.Te_in, PuntoOlioUnoDue.pt_res)
                .pt_assC = InterpolaLineare(.Te_in, PuntoOlioUnoUno.Te_in, PuntoOlioUnoUno.pt_assC, PuntoOlioUnoDue.Te_in, PuntoOlioUnoDue.pt_assC)
                .pt_assV = InterpolaLineare(.Te_in, PuntoOlioUnoUno.Te_in, PuntoOlioUnoUno.pt_assV, PuntoOlioUnoDue.Te_in, PuntoOlioUnoDue.pt_assV)
                .pt_assT = InterpolaLineare(.Te_in, PuntoOlioUnoUno.Te_in, PuntoOlioUnoUno.pt_assT, PuntoOlioUnoDue.Te_in, PuntoOlioUnoDue.pt_assT)
            End With


            ' Same inlet interpolation at the upper ambient, using the fourth and third corners.
            With myMatriceRiferimento2
                .Te_in = _TIN
                .Te_out = _TOUT
                .Te_amb = PuntoOlioDueUno.Te_amb
                .pt_res = InterpolaLineare(.Te_in, PuntoOlioDue.Te_in, PuntoOlioDue.pt_res, PuntoOlioDueUno.Te_in, PuntoOlioDueUno.pt_res)
                .pt_assC = InterpolaLineare(.Te_in, PuntoOlioDue.Te_in, PuntoOlioDue.pt_assC, PuntoOlioDueUno.Te_in, PuntoOlioDueUno.pt_assC)
                .pt_assV = InterpolaLineare(.Te_in, PuntoOlioDue.Te_in, PuntoOlioDue.pt_assV, PuntoOlioDueUno.Te_in, PuntoOlioDueUno.pt_assV)
                .pt_assT = InterpolaLineare(.Te_in, PuntoOlioDue.Te_in, PuntoOlioDue.pt_assT, PuntoOlioDueUno.Te_in, PuntoOlioDueUno.pt_assT)
            End With

            ' Then in ambient between the two reference rows. An ambient of 27 between 20 and 30
            ' takes 70% of the way from the 20 result to the 30 result.
            With myMatriceFinale

                .Te_in = _TIN
                .Te_out = _TOUT
                .Te_amb = TemperaturaAmbiente
                .pt_res = InterpolaLineare(.Te_amb, myMatriceRiferimento1.Te_amb, myMatriceRiferimento1.pt_res, myMatriceRiferimento2.Te_amb, myMatriceRiferimento2.pt_res)
                .pt_assC = InterpolaLineare(.Te_amb, myMatriceRiferimento1.Te_amb, myMatriceRiferimento1.pt_assC, myMatriceRiferimento2.Te_amb, myMatriceRiferimento2.pt_assC)
                .pt_assV = InterpolaLineare(.Te_amb, myMatriceRiferimento1.Te_amb, myMatriceRiferimento1.pt_assV, myMatriceRiferimento2.Te_amb, myMatriceRiferimento2.pt_assV)
                .pt_assT = InterpolaLineare(.Te_amb, myMatriceRiferimento1.Te_amb, myMatriceRiferimento1.pt_assT, myMatriceRiferimento2.Te_amb, myMatriceRiferimento2.pt_assT)
            End With

            ' Capacity and compressor power go both to MYCHILLER and to the shared working
            ' variables. Fan and total absorbed power are interpolated but not stored.
            .ResaFrigorifera_kW = myMatriceFinale.pt_res
            Resa_frig_compress_kW = .ResaFrigorifera_kW
            .PotenzaAssorbitaCompressore_kW = myMatriceFinale.pt_assC
            Pot_ass_compress_kW = .PotenzaAssorbitaCompressore_kW

            'QUI DEVO CALCOLARE LA PORTATA NECESSARIA IN BASE A QUESTE MISURE
            Dim Capacity_Olio As Double
            Dim Desnity_Olio As Double

            Dim TabellaCaratteristicheOlio As DataTable
            Dim FiltriOlio As DataRow()

            Dim AdapterCaratteristicheOlio As New ChillerDataSetTableAdapters.tbl_caratteristiche_olioTableAdapter
            TabellaCaratteristicheOlio = AdapterCaratteristicheOlio.GetDataByTipoOlio(IdOlio)

            ' Selects the property rows at the lower inlet grid point and 10 below it (30 and 20
            ' for an inlet of 33). Indexes 0 and 1 are averaged, so at least two rows must match.
            FiltriOlio = TabellaCaratteristicheOlio.Select("temperature=" & TemperaturaIngressoOlio & " OR temperature=" & TemperaturaIngressoOlio - 10)

            Desnity_Olio = (FiltriOlio(0)("Density") + FiltriOlio(1)("Density")) / 2
            Capacity_Olio = (FiltriOlio(0)("HeatCapacity_1") + FiltriOlio(1)("HeatCapacity_1")) / 2
            Dim PortataNecessaria As Double = 0
            ' The flow is only stored when both averaged properties are nonzero; otherwise
            ' PortataAcqua_m3_h keeps its previous value and the pressure drop below uses a flow
            ' of 0.
            If Desnity_Olio <> 0 And Capacity_Olio <> 0 Then
                ' Flow = capacity × 860 / (heat capacity × density × 10).
                PortataNecessaria = (myMatriceFinale.pt_res * 860) / (Capacity_Olio * Desnity_Olio * 10)
                .PortataAcqua_m3_h = PortataNecessaria
            End If


            Dim AdapterPerdite As New ChillerDataSetTableAdapters.tbl_PerditeOlioTableAdapter
            Dim FiltriPerditeOlio As DataRow()

            'FUNZIONE

            FiltriPerditeOlio = AdapterPerdite.GetData().Select("id_tipoOlio=" & IdOlio & " AND id_modello=" & IDModello)

            Dim MyPerditeEffettive As Double = 0
            ' Without a matching loss row, PerditeDiCaricoAcqua is left unchanged.
            If IsNothing(FiltriPerditeOlio) Or FiltriPerditeOlio.Count = 0 Then
            Else
                Dim MyPortata As Double = FiltriPerditeOlio(0)("Portata")
                Dim MyPerdite As Double = FiltriPerditeOlio(0)("ElevPotenza")
                ' Pressure drop scales with the flow ratio to the power 1.8: twice the reference
                ' flow gives about 3.48 times the reference drop.
                MyPerditeEffettive = ((PortataNecessaria / MyPortata) ^ 1.8) * MyPerdite
                .PerditeDiCaricoAcqua = MyPerditeEffettive
            End If

            'FINE FUNZIONE


            AdapterPuntiOlio.Dispose()
            ' Adapters and tables are disposed once their values have been copied into locals and
            ' MYCHILLER.
            AdapterCaratteristicheOlio.Dispose()
            AdapterPerdite.Dispose()
            TabellaPuntiOlio.Dispose()
            TabellaCaratteristicheOlio.Dispose()

        End With

    End Sub


    ''' <summary>
    ''' Starts from the nominal ICEPW ratings in TableICEP and multiplies them by correction
    ''' factors. Each factor is interpolated piecewise from ambient temperature, outlet water
    ''' temperature and glycol percentage. It then derives the water flow with Calcola_Portata and
    ''' scales the nominal pressure drop to that flow. The air flag enables the ambient-dependent
    ''' capacity factor, and freq60 applies fixed multipliers.
    ''' </summary>
    Sub CALCOLAICEPW(ByVal INDICE As Integer, ByVal air As Boolean, Optional ByVal freq60 As Boolean = False)

        ' With no matching row the sub returns at once and MYCHILLER is left unchanged.
        Dim sRowZero() As DataRow = TableICEP.Select("Famiglia='ICEPW' AND indice=" & INDICE)
        If sRowZero.Count = 0 Then Exit Sub
        Dim PortataAcquaNominale As Double = 0

        With MYCHILLER

            ' Capacity and power start at their nominal values here; lines further down multiply
            ' them in place by the correction factors.
            .ID = sRowZero(0)("ID")
            .ResaFrigorifera_kW = sRowZero(0)("ResaFrigorifera_kW")
            Resa_frig_compress_kW = .ResaFrigorifera_kW
            .PotenzaAssorbitaCompressore_kW = sRowZero(0)("PotenzaAssorbitaCompressore_kW")
            Pot_ass_compress_kW = .PotenzaAssorbitaCompressore_kW
            .AlimentazioneElettrica = sRowZero(0)("AlimentazioneElettrica") & "/" & sRowZero(0)("Frequenza")
            .FluidoRaffreddamentoAlCondensatore = sRowZero(0)("FluidoAlCondensatore")
            .NumeroCompressori = sRowZero(0)("Compressori")
            .NumeroCircuiti = sRowZero(0)("Circuiti")
            .LivelloPressioneAcustica = sRowZero(0)("LivelloSonoro")
            .Altezza = sRowZero(0)("altezza")
            .Larghezza = sRowZero(0)("larghezza")
            .Profondità = sRowZero(0)("profondita")
            .Peso = sRowZero(0)("peso")
            .PerditeDiCaricoAcqua = sRowZero(0)("PerditeDiCarico")
            ' Kept to scale the nominal pressure drop to the computed flow further down.
            PortataAcquaNominale = sRowZero(0)("PortataNominale")

            ' Unlike ICEP, each pump size reads its own available-head column. An index outside 0
            ' to 3 leaves the pump fields unchanged.
            Select Case IndicePompaSelezionata

                Case 0

                    .TipoDiPompa = "NO PUMP"
                    Prevalenza_NoPump = "NO PUMP"
                    .PrevalenzaPompa = Prevalenza_NoPump

                Case 1

                    .TipoDiPompa = "1.5 Bar"
                    .PrevalenzaPompa = sRowZero(0)("PrevalenzaDisponibile1_5")

                Case 2

                    .TipoDiPompa = "3 Bar (std)"
                    .PrevalenzaPompa = sRowZero(0)("PrevalenzaDisponibile")

                Case 3

                    .TipoDiPompa = "5 Bar"
                    .PrevalenzaPompa = sRowZero(0)("PrevalenzaDisponibile5")

            End Select

            .PressioneDiProgetto = sRowZero(0)("PressMax")

            'CALCOLO DEL COEFFICIENTE DI CORREZIONE DELLA POTENZA FRIGORIFERA
            Dim FattoreGlicole As Double = 1
            ' Every factor starts at 1, so any input outside a factor's table range leaves that
            ' factor neutral. FattorOlioLiquido is never changed.
            Dim k_Glicole_usc As Double = 1
            Dim FattorOlioLiquido As Double = 1
            Dim KEtil As Double = 1
            Dim TemperaturaAmbiente As Double = .TemperaturaAmbiente
            Dim TemperaturaUscitaAcqua As Double = .TempUscitaAcqua
            Dim PercentualeGlicole As Double = .PercentualeDiGlicole
            Dim TemperaturaIngressoAcqua As Double = .TempIngressoAcqua
            ' Dimensions are 8 model rows × 2 series × 9 columns. The columns match ambient
            ' temperatures 5, 10, … 45. Only series 1 is read here, for the compressor power
            ' factor.
            Dim Coefficienti As Double(,,) = New Double(7, 1, 8) {
    {{0.57, 0.59, 0.64, 0.67, 0.68, 0.67, 0.63, 0.56, 0.44}, {0.838, 0.868, 0.941, 0.985, 1, 0.985, 0.926, 0.824, 0.647}},
    {{1.3, 1.31, 1.32, 1.33, 1.38, 1.43, 1.47, 1.51, 1.62}, {0.942, 0.949, 0.957, 0.964, 1, 1.036, 1.065, 1.094, 1.174}},
    {{1.24, 1.26, 1.28, 1.35, 1.43, 1.51, 1.55, 1.61, 1.71}, {0.867, 0.881, 0.895, 0.944, 1, 1.056, 1.084, 1.126, 1.196}},
    {{1.42, 1.48, 1.55, 1.67, 1.79, 1.87, 2.01, 2.16, 2.32}, {0.793, 0.827, 0.866, 0.933, 1, 1.045, 1.123, 1.207, 1.296}},
    {{1.64, 1.82, 2.03, 2.23, 2.47, 2.73, 3.03, 3.4, 3.86}, {0.664, 0.737, 0.822, 0.903, 1, 1.105, 1.227, 1.377, 1.563}},
    {{2.17, 2.62, 2.78, 3, 3.23, 3.5, 3.77, 4.07, 4.42}, {0.672, 0.811, 0.861, 0.929, 1, 1.084, 1.167, 1.26, 1.368}},
    {{3.58, 3.7, 3.96, 4.17, 4.27, 4.53, 5.07, 5.55, 6.33}, {0.838, 0.867, 0.927, 0.977, 1, 1.061, 1.187, 1.3, 1.482}},
    {{4.58, 4.87, 5.15, 5.42, 5.71, 5.84, 6.14, 6.47, 6.82}, {0.802, 0.853, 0.902, 0.949, 1, 1.023, 1.075, 1.133, 1.194}}
}
            Dim IndiceCoeff As Integer
            ' Maps the model index to a table row. Any INDICE not listed leaves IndiceCoeff at 0,
            ' so row 0 is used.
            Select Case INDICE
                Case 2
                    IndiceCoeff = 0
                Case 3
                    IndiceCoeff = 1
                Case 5
                    IndiceCoeff = 2
                Case 6
                    IndiceCoeff = 3
                Case 10
                    IndiceCoeff = 4
                Case 14
                    IndiceCoeff = 5
                Case 20
                    IndiceCoeff = 6
                Case 24
                    IndiceCoeff = 7
            End Select
            ' Both factors multiply compressor power only.
            Dim k_Te_amb As Double = 1
            Dim k_Te_usc_antigelo As Double = 1

            ' Below 5 °C the jump leaves k_Te_amb at 1; above 48 °C the empty Else does the same.
            If TemperaturaAmbiente < 5 Then
                GoTo salta
            ElseIf TemperaturaAmbiente >= 5 And TemperaturaAmbiente <= 10 Then
                ' For example, with row 0 and an ambient of 22, the value falls between 0.985 at
                ' 20 and 1 at 25, giving 0.985 + 0.015 × 2/5 = 0.991.
                k_Te_amb = InterpolaLineare(TemperaturaAmbiente, 5, Coefficienti(IndiceCoeff, 1, 0), 10, Coefficienti(IndiceCoeff, 1, 1))
            ElseIf TemperaturaAmbiente > 10 And TemperaturaAmbiente <= 15 Then
                k_Te_amb = InterpolaLineare(TemperaturaAmbiente, 10, Coefficienti(IndiceCoeff, 1, 1), 15, Coefficienti(IndiceCoeff, 1, 2))
            ElseIf TemperaturaAmbiente > 15 And TemperaturaAmbiente <= 20 Then
                k_Te_amb = InterpolaLineare(TemperaturaAmbiente, 15, Coefficienti(IndiceCoeff, 1, 2), 20, Coefficienti(IndiceCoeff, 1, 3))
            ElseIf TemperaturaAmbiente > 20 And TemperaturaAmbiente <= 25 Then
                k_Te_amb = InterpolaLineare(TemperaturaAmbiente, 20, Coefficienti(IndiceCoeff, 1, 3), 25, Coefficienti(IndiceCoeff, 1, 4))
            ElseIf TemperaturaAmbiente > 25 And TemperaturaAmbiente <= 30 Then
                k_Te_amb = InterpolaLineare(TemperaturaAmbiente, 25, Coefficienti(IndiceCoeff, 1, 4), 30, Coefficienti(IndiceCoeff, 1, 5))
            ElseIf TemperaturaAmbiente > 30 And TemperaturaAmbiente <= 35 Then
                k_Te_amb = InterpolaLineare(TemperaturaAmbiente, 30, Coefficienti(IndiceCoeff, 1, 5), 35, Coefficienti(IndiceCoeff, 1, 6))
            ElseIf TemperaturaAmbiente > 35 And TemperaturaAmbiente <= 40 Then
                k_Te_amb = InterpolaLineare(TemperaturaAmbiente, 35, Coefficienti(IndiceCoeff, 1, 6), 40, Coefficienti(IndiceCoeff, 1, 7))
            ElseIf TemperaturaAmbiente > 40 And TemperaturaAmbiente <= 48 Then
                ' Between 45 and 48 the line through the 40 and 45 entries is extended past 45.
                k_Te_amb = InterpolaLineare(TemperaturaAmbiente, 40, Coefficienti(IndiceCoeff, 1, 7), 45, Coefficienti(IndiceCoeff, 1, 8))
            Else

            End If
salta:

            ' Outlet water factor for compressor power, interpolated over −10 to 25 °C; outside
            ' that range it stays 1.
            If TemperaturaUscitaAcqua < -10 Then
                GoTo salta1
            ElseIf TemperaturaUscitaAcqua >= -10 And TemperaturaUscitaAcqua <= -5 Then
                k_Te_usc_antigelo = InterpolaLineare(TemperaturaUscitaAcqua, -10, 0.785, -5, 0.827)
            ElseIf TemperaturaUscitaAcqua > -5 And TemperaturaUscitaAcqua <= 0 Then
                k_Te_usc_antigelo = InterpolaLineare(TemperaturaUscitaAcqua, -5, 0.827, 0, 0.865)
            ElseIf TemperaturaUscitaAcqua > 0 And TemperaturaUscitaAcqua <= 5 Then
                k_Te_usc_antigelo = InterpolaLineare(TemperaturaUscitaAcqua, 0, 0.865, 5, 0.912)
            ElseIf TemperaturaUscitaAcqua > 5 And TemperaturaUscitaAcqua <= 10 Then
                k_Te_usc_antigelo = InterpolaLineare(TemperaturaUscitaAcqua, 5, 0.912, 10, 0.956)
            ElseIf TemperaturaUscitaAcqua > 10 And TemperaturaUscitaAcqua <= 15 Then
                k_Te_usc_antigelo = InterpolaLineare(TemperaturaUscitaAcqua, 10, 0.956, 15, 1)
            ElseIf TemperaturaUscitaAcqua > 15 And TemperaturaUscitaAcqua <= 20 Then
                k_Te_usc_antigelo = InterpolaLineare(TemperaturaUscitaAcqua, 15, 1, 20, 1.005)
            ElseIf TemperaturaUscitaAcqua > 20 And TemperaturaUscitaAcqua <= 25 Then
                k_Te_usc_antigelo = InterpolaLineare(TemperaturaUscitaAcqua, 20, 1.005, 25, 1.044)
            Else

            End If
salta1:
            ' FattoreGlicole only changes when air is True; it equals 1.05 from 5 to 20 °C and
            ' then falls to 0.788 at 48 °C. Outside 5–48 °C, or with air False, it stays 1.
            If air = True Then
                If TemperaturaAmbiente < 5 Then
                    GoTo salta3
                ElseIf TemperaturaAmbiente >= 5 And TemperaturaAmbiente <= 10 Then
                    ' Both end values are equal, so this segment and the next two always give
                    ' 1.05.
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 5, 1.05, 10, 1.05)
                ElseIf TemperaturaAmbiente > 10 And TemperaturaAmbiente <= 15 Then
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 10, 1.05, 15, 1.05)
                ElseIf TemperaturaAmbiente > 15 And TemperaturaAmbiente <= 20 Then
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 15, 1.05, 20, 1.05)
                ElseIf TemperaturaAmbiente > 20 And TemperaturaAmbiente <= 25 Then
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 20, 1.05, 25, 1)
                ElseIf TemperaturaAmbiente > 25 And TemperaturaAmbiente <= 30 Then
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 25, 1, 30, 0.94)
                ElseIf TemperaturaAmbiente > 30 And TemperaturaAmbiente <= 35 Then
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 30, 0.94, 35, 0.89)
                ElseIf TemperaturaAmbiente > 35 And TemperaturaAmbiente <= 40 Then
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 35, 0.89, 40, 0.84)
                ElseIf TemperaturaAmbiente > 40 And TemperaturaAmbiente <= 45 Then
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 40, 0.84, 45, 0.8)
                ElseIf TemperaturaAmbiente > 45 And TemperaturaAmbiente <= 48 Then
                    FattoreGlicole = InterpolaLineare(TemperaturaAmbiente, 45, 0.8, 48, 0.788)
                Else
                End If
            Else

            End If
salta3:

            ' Outlet water factor for capacity, interpolated over −10 to 25 °C. It reaches 1 at 15
            ' °C and stays flat at 1.04 from 20 to 25.
            If TemperaturaUscitaAcqua < -10 Then
                GoTo salta2
            ElseIf TemperaturaUscitaAcqua >= -10 And TemperaturaUscitaAcqua <= -5 Then
                k_Glicole_usc = InterpolaLineare(TemperaturaUscitaAcqua, -10, 0.474, -5, 0.558)
            ElseIf TemperaturaUscitaAcqua > -5 And TemperaturaUscitaAcqua <= 0 Then
                k_Glicole_usc = InterpolaLineare(TemperaturaUscitaAcqua, -5, 0.558, 0, 0.652)
            ElseIf TemperaturaUscitaAcqua > 0 And TemperaturaUscitaAcqua <= 5 Then
                k_Glicole_usc = InterpolaLineare(TemperaturaUscitaAcqua, 0, 0.652, 5, 0.76)
            ElseIf TemperaturaUscitaAcqua > 5 And TemperaturaUscitaAcqua <= 10 Then
                k_Glicole_usc = InterpolaLineare(TemperaturaUscitaAcqua, 5, 0.76, 10, 0.87)
            ElseIf TemperaturaUscitaAcqua > 10 And TemperaturaUscitaAcqua <= 15 Then
                k_Glicole_usc = InterpolaLineare(TemperaturaUscitaAcqua, 10, 0.87, 15, 1)
            ElseIf TemperaturaUscitaAcqua > 15 And TemperaturaUscitaAcqua <= 20 Then
                k_Glicole_usc = InterpolaLineare(TemperaturaUscitaAcqua, 15, 1, 20, 1.04)
            ElseIf TemperaturaUscitaAcqua > 20 And TemperaturaUscitaAcqua <= 25 Then
                k_Glicole_usc = InterpolaLineare(TemperaturaUscitaAcqua, 20, 1.04, 25, 1.04)
            Else

            End If
salta2:
            ' Glycol percentage factor, falling by 0.01 per 10% up to 40%. Negative values or
            ' values above 40 leave KEtil at 1.
            If PercentualeGlicole >= 0 And PercentualeGlicole <= 10 Then
                KEtil = InterpolaLineare(PercentualeGlicole, 0, 1, 10, 0.99)
            ElseIf PercentualeGlicole > 10 And PercentualeGlicole <= 20 Then
                KEtil = InterpolaLineare(PercentualeGlicole, 10, 0.99, 20, 0.98)
            ElseIf PercentualeGlicole > 20 And PercentualeGlicole <= 30 Then
                KEtil = InterpolaLineare(PercentualeGlicole, 20, 0.98, 30, 0.97)
            ElseIf PercentualeGlicole > 30 And PercentualeGlicole <= 40 Then
                KEtil = InterpolaLineare(PercentualeGlicole, 30, 0.97, 40, 0.96)
            Else

            End If

            Dim Resa_frequenza As Double = 1
            Dim KOlio As Double = 1
            ' At 60 Hz, power is multiplied by 1.28 and capacity by 1.14.
            If freq60 = True Then
                Resa_frequenza = 1.28
                KOlio = 1.14
            End If

            ' Power = nominal × k_Te_amb × k_Te_usc_antigelo × frequency factor.
            .PotenzaAssorbitaCompressore_kW = k_Te_amb * k_Te_usc_antigelo * .PotenzaAssorbitaCompressore_kW * Resa_frequenza
            ' Capacity = nominal × FattoreGlicole × k_Glicole_usc × KEtil × FattorOlioLiquido ×
            ' KOlio.
            .ResaFrigorifera_kW = .ResaFrigorifera_kW * FattoreGlicole * k_Glicole_usc * KEtil * FattorOlioLiquido * KOlio
            .PortataRichiesta = Portata_Immessa

            ' The corrected capacity is placed in Potenza_Immessa before Calcola_Portata runs on
            ' the next line.
            Potenza_Immessa = .ResaFrigorifera_kW


            .PortataAcqua_m3_h = Calcola_Portata()
            ' Scales the nominal drop by (flow / nominal flow) ^ 1.8. A nominal flow of 0 in the
            ' row makes this ratio undefined.
            .PerditeDiCaricoAcqua = ((.PortataAcqua_m3_h / PortataAcquaNominale) ^ 1.8) * .PerditeDiCaricoAcqua
            Dim maggiorazione As Double = 1
            ' Glycol adds up to 32% at 40%: 20% glycol multiplies the drop by 1 + 0.32 × 20/40 =
            ' 1.16.
            If PercentualeGlicole > 0 Then
                maggiorazione = 1 + (0.32 * PercentualeGlicole / 40)
                .PerditeDiCaricoAcqua = .PerditeDiCaricoAcqua * maggiorazione
            End If
        End With

    End Sub

    ''' <summary>
    ''' Straight line through (x1, y1) and (x2, y2), evaluated at x. It also extrapolates outside
    ''' the interval, and x1 equal to x2 divides by zero. For example, x = 7 with points (5, 1) and
    ''' (10, 2) gives 1.4.
    ''' </summary>
    Public Function InterpolaLineare(ByVal x As Double, ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double) As Double


        Return (y2 - y1) / (x2 - x1) * (x - x1) + y1


    End Function

    ''' <summary>
    ''' A one-dimensional search that moves ParametroVariabile by Passo and tracks how far
    ''' ParametroConfronto is from ValoreConvergenza. When a step increases that distance, the step
    ''' is reversed, and from the second iteration on it is also divided by 5. The search stops when
    ''' |Passo| &lt; PassoFinale, when the distance is within 0.01, after 10000 iterations, or when
    ''' the pressure clamp matching TipoConvergenza fires. With Passo 0.1 and PassoFinale 0.001,
    ''' three reversals after the first iteration give 0.02, 0.004 and 0.0008, which ends the loop.
    ''' The optional ValoreDiRipartenzaXErrore, NumCicli and NumCicliMassimo are not read.
    ''' </summary>
    Sub Convergenza(ByRef ParametroConfronto As Object, ByRef ParametroVariabile As Object, ByVal Passo As Object, ByVal PassoFinale As Object, ByVal ValoreConvergenza As Object, Optional ValoreDiRipartenzaXErrore As Object = 0, Optional NumCicli As Object = 1000, Optional NumCicliMassimo As Object = 1000)

        If Math.Abs(ParametroConfronto - ValoreConvergenza) < 0.01 Then Exit Sub

        ' Recomputes and clamps before the first step, so a limit that is already exceeded ends
        ' the search for the matching stage without stepping.
        Aggiornamento_Calcolo_ICE()
        Aggiornamento_Calcolo_ICE()

        Controlla_Pressione_Condensazione()
        If ConvergenzaCondensatoreOK = True And TipoConvergenza = 1 Then Exit Sub

        Controlla_Pressione_Evaporazione()
        If ConvergenzaEvaporatoreOK = True And TipoConvergenza = 3 Then Exit Sub

        Dim Ammortizzatore As Integer = 0

        ' PassoFinale is compared with |Passo|, so it must be positive; a PassoFinale of 0 or less
        ' never ends the loop through this test.
        Do Until Math.Abs(Passo) < PassoFinale

            Dim ParametroConfrontoProvvisorio As Double = ParametroConfronto
            If Math.Abs(ParametroConfrontoProvvisorio - ValoreConvergenza) < 0.01 Then Exit Sub

            ' Each trial step is applied before the model is recomputed.
            ParametroVariabile = ParametroVariabile + Passo

            Aggiornamento_Calcolo_ICE()
            Aggiornamento_Calcolo_ICE()

            ' Traces the capacity balance search to the debug output only.
            If TipoConvergenza = 2 Then
                Debug.Print(PResaNeces_PResaDisp)
                Debug.Print(Portata_acqua_l_h)
                Debug.Print(Passo)
                Debug.Print(PassoFinale)
                Debug.Print("-------------")
            End If

            Controlla_Pressione_Condensazione()
            If ConvergenzaCondensatoreOK = True And TipoConvergenza = 1 Then Exit Sub

            Controlla_Pressione_Evaporazione()
            If ConvergenzaEvaporatoreOK = True And TipoConvergenza = 3 Then Exit Sub


            If Math.Abs(ValoreConvergenza - ParametroConfronto) <= 0.01 Then Exit Sub

            ' A reversal on the very first iteration keeps the full step size, because
            ' Ammortizzatore is still 0. Later reversals shrink the step five times.
            If Math.Abs(ValoreConvergenza - ParametroConfronto) > Math.Abs(ValoreConvergenza - ParametroConfrontoProvvisorio) Then


                If Ammortizzatore = 0 Then

                    Passo = -Passo

                Else
                    Passo = -Passo / 5

                End If

            End If

            ' Counts iterations, not reversals; it is the damping switch and the hard cap.
            Ammortizzatore = Ammortizzatore + 1
            If Ammortizzatore = 10000 Then Exit Sub

        Loop
    End Sub

    ''' <summary>
    ''' Sets ConvergenzaRaggiunta first, so SALTA returns with it True. The acceptance threshold is
    ''' 0.02, looser than the 0.01 that ends each stage in CalcolaChiller.
    ''' </summary>
    Sub ControlloConvergenza(Optional ByVal SALTA As Boolean = False)


        ConvergenzaRaggiunta = True


        If SALTA = True Then Exit Sub

        ' A side whose pressure was clamped to its limit is accepted whatever its error.
        If ConvergenzaEvaporatoreOK = False And Err_Evap >= 0.02 Then ConvergenzaRaggiunta = False
        ' Condenser error only counts for air-cooled units, matching CalcolaErrore, which only
        ' updates Err_Cond when AIR is 1.
        If ConvergenzaCondensatoreOK = False And Err_Cond >= 0.02 And AIR = 1 Then ConvergenzaRaggiunta = False
        ' Compressor capacity error has no clamp override.
        If Err_Compr >= 0.02 Then ConvergenzaRaggiunta = False


        If FineCalcolo = True And AUTOMATICO = 0 And ConvergenzaRaggiunta = False Then MsgBox("Selection without effect...Please try to select another model or contact Seldelio Lanrotec")

    End Sub

    ''' <summary>
    ''' Each error is |1 − 1/ratio|, so a ratio of 1 gives 0. A ratio of 1.05 gives about 0.048, and
    ''' 0.95 gives about 0.053.
    ''' </summary>
    Sub CalcolaErrore()

        Err_Evap = Math.Abs(1 - (1 / Ksneces_KSdisp))

        ' With AIR other than 1, Err_Cond keeps whatever value it held before.
        If AIR = 1 Then Err_Cond = Math.Abs(1 - (1 / MTD_MTDcalc))

        Err_Compr = Math.Abs(1 - (1 / PResaNeces_PResaDisp))

    End Sub

    ''' <summary>
    ''' On the first call after CalcolaChiller sets ValoreIniziale_Pasp, a suction pressure at or
    ''' above the limit is moved 0.5 below it, without flagging convergence. On later calls, a
    ''' pressure above the limit is set to the limit and the evaporator is marked converged. For
    ''' example, with a limit of 5, the first call turns 5.2 into 4.5, and a later call turns 5.3
    ''' into 5.
    ''' </summary>
    Sub Controlla_Pressione_Evaporazione()

        If ValoreIniziale_Pasp = True Then
            If Pressione_aspiraz_compress_bara >= PevapLimite Then Pressione_aspiraz_compress_bara = PevapLimite - 0.5
            ValoreIniziale_Pasp = False
        Else
            If Pressione_aspiraz_compress_bara > PevapLimite Then
                Pressione_aspiraz_compress_bara = PevapLimite
                ConvergenzaEvaporatoreOK = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Discharge pressure above PcondLimite is set to the limit, and the condenser is marked
    ''' converged, which ends a TipoConvergenza 1 search in Convergenza.
    ''' </summary>
    Sub Controlla_Pressione_Condensazione()

        If Pressione_mand_compress_bara > PcondLimite Then
            Pressione_mand_compress_bara = PcondLimite
            ConvergenzaCondensatoreOK = True
        End If

    End Sub

    ''' <summary>
    ''' Turns the solver's working values into final results and writes them into MYCHILLER. It
    ''' stops with an error message, and writes nothing, when the pressure drop exceeds 200 or when
    ''' a water-cooled condenser fails its check.
    ''' </summary>
    Sub Passaggio_variabili_output()

        Flow_m3_h = (Portata_acqua_l_h / 1000)
        ' Capacity is scaled by MAGG in place, so calling this sub again applies MAGG again.
        Resa_frig_compress_kW = (Resa_frig_compress_kW * MAGG)
        Pot_ass_compress_kW = Pot_ass_compress_kW


        'Perdite_dp, non lo premetto per il momento
        If Geometria = "Piastre" Then
            Perdite = Coeff_perd1 * (Flow_m3_h / Coeff_flow1) ^ 1.8
        Else
            Perdite = 0.2 * DP_H2O_kPa
        End If


        Dim Pot_termica_compress As Double = (Resa_frig_compress_kW + Pot_ass_compress_kW)
        Dim Coeff_adimensionale As Double = WH2O * (TUSAC - TAC)

        ' DPAC is also scaled in place, so each call multiplies it by Corr_DPAC again.
        DPAC = DPAC * Corr_DPAC

        Dim Tulz As Double
        Dim ConvDpac As Boolean

        ' Only water-cooled units (AIR = 0) are checked. A condenser drop over 400 or a condenser
        ' outlet not above its inlet temperature triggers the failure message below.
        If AIR = 0 Then
            If (DPAC > 400) Or (TUSAC <= TAC) Then Tulz = 1 : ConvDpac = False
        End If

        'controlli
        If Pot_ass_compress_kW < 0 Then Pot_ass_compress_kW = 0

        If Perdite > 200 Then
            MsgBox(LL(111), MsgBoxStyle.Critical, LL(112))
            Exit Sub
        Else
            If Tulz = 1 And ConvDpac = False Then
                MsgBox(LL(111), MsgBoxStyle.Critical, LL(112))
                Exit Sub
            Else
                With MYCHILLER
                    If AIR = 1 Then
                        .FluidoRaffreddamentoAlCondensatore = "AIR"
                    Else
                        .FluidoRaffreddamentoAlCondensatore = "WATER"
                    End If
                    ' The glycol percentage and the inlet and outlet temperatures are assigned to
                    ' themselves, so these three lines leave them as they were.
                    .PercentualeDiGlicole = MYCHILLER.PercentualeDiGlicole
                    .PerditeDiCaricoAcqua = Perdite
                    .PotenzaAssorbitaCompressore_kW = Pot_ass_compress_kW
                    .ResaFrigorifera_kW = Resa_frig_compress_kW
                    .CaloreDissipatoAlCondensatore_kW = QCondCalc
                    .PortataRichiesta = Portata_Immessa
                    .PerditeDiCaricoAlCondensatore = DPAC
                    .PortataAcqua_m3_h = (Portata_acqua_l_h / 1000)
                    .PortataAcquaAlCondensatore_m3_h = WH2O
                    .Pressione_aspirazione_compressore_bara = Pressione_aspiraz_compress_bara
                    .Pressione_mandata_compressore_bara = Pressione_mand_compress_bara
                    .TempAcquaUscitaCondensatore = TUSAC
                    .TempIngressoAcqua = MYCHILLER.TempIngressoAcqua
                    .TempUscitaAcqua = MYCHILLER.TempUscitaAcqua
                End With

            End If

        End If


    End Sub

    ''' <summary>
    ''' Copies the current inputs into the solver's working variables; CalcolaChiller calls it
    ''' before any other step.
    ''' </summary>
    Sub Passaggio_variabili_input()

        Temp_ingr_acqua_evap_C = TINGC
        ' CInt rounds half to even, so 12.5 becomes 12 and 13.5 becomes 14.
        Percent_peso_glicole_etilenico_ = CInt(UMREL)
        Temp_aria_raffreddamento_C = TAMB
        Temp_usc_acqua_evap_C = TOUTC

        ' The flow is kept in both l/h and m³/h, with 1 m³/h being 1000 l/h.
        Portata_acqua_l_h = (Flowr_m3h * 1000)
        Portata_acqua_m3_h = Flowr_m3h

    End Sub

End Module
