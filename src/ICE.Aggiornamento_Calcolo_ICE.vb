' Computes one pass of the heat balance for a chiller with an R407C evaporator, entirely through
' the shared fields of module ICE. It gets suction saturation temperatures, the compressor
' capacity and power, and the condensing side (air via BETA_cal_h_x_K, water via condensacqua). It
' then rates the evaporator for the geometry named in Geometria ("Tubo in Tubo", "Circuiti" or
' "Piastre"). The results are three ratios of needed to available values. A value of 1 means the
' two sides agree. Values read before they are assigned here, such as DP_Refrigerante_kPa, carry
' over from the previous call.
Option Strict Off
Option Explicit On
Imports System.Math
Partial Module ICE

    ' Counts the calls of Aggiornamento_Calcolo_ICE for the debug trace.
    Dim giro As Integer

    Public Sub Aggiornamento_Calcolo_ICE()


        ' This runs before any field below is read, so whatever it changes in the shared state is
        ' seen by this pass.
        Controlla_Pressione_Evaporazione()

        ' 1 m³ is 1000 l and 1 h is 3600 s, so 3600 l/h gives 0.001 m³/s.
        Portata_acqua_m3_s = Portata_acqua_l_h / (3600 * 1000)

        Resa_frig_Necessaria_kW = (QAcquaGli(Portata_acqua_l_h, Percent_peso_glicole_etilenico_, Temp_ingr_acqua_evap_C, Temp_usc_acqua_evap_C))
        Temp_Dew_aspiraz_compress_C = DEWPR407C(Pressione_aspiraz_compress_bara)
        Temp_Bubble_aspiraz_compress_C = BUBBLER407C(Pressione_aspiraz_compress_bara)
        ' R407C evaporates over a glide, so the mean of dew and bubble temperatures stands for the
        ' suction saturation temperature.
        Temp_Media_Aspiraz_tra_Dew_e_Bubble_C = (Temp_Dew_aspiraz_compress_C + Temp_Bubble_aspiraz_compress_C) / 2
        ' DP_Refrigerante_kPa is assigned only in the geometry branches below, so this uses the
        ' previous call's value. Dividing by 100 turns kPa into bar, so 50 kPa adds 0.5 bar to the
        ' suction pressure.
        P_Evap_IN = Pressione_aspiraz_compress_bara + (DP_Refrigerante_kPa / 100)
        Temp_Evap_IN_C = BUBBLER407C(P_Evap_IN) + 1

        Dim DeltaPevIN_bar As Double
        If AIR = 1 Then
            Temp_Dew_mandata_compress_C = DEWPR407C(Pressione_mand_compress_bara)
            Temp_Bubble_mandata_compress_C = BUBBLER407C(Pressione_mand_compress_bara - DeltaPevIN_bar)
            Temp_Media_Mandata_tra_Dew_e_Bubble_C = (Temp_Dew_mandata_compress_C + Temp_Bubble_mandata_compress_C) / 2
        Else
            Temp_Media_Mandata_tra_Dew_e_Bubble_C = TCC
        End If
        ' This is the condensing temperature difference implied by pressure (or by TCC). It
        ' becomes the numerator of MTD_MTDcalc.
        MTDcond = Temp_Media_Mandata_tra_Dew_e_Bubble_C - Temp_aria_raffreddamento_C
        DP_acqua_teor_mbar = DP_acqua_bar * 1000
        ' The per-compressor capacity and absorbed power are taken at the mean suction and mean
        ' discharge temperatures and scaled by the compressor count.
        Resa_frig_compress_kW = ComprPResa(Compressore, Temp_Media_Aspiraz_tra_Dew_e_Bubble_C, Temp_Media_Mandata_tra_Dew_e_Bubble_C) * MYCHILLER.NumeroCompressori
        Pot_ass_compress_kW = ComprPAss(Compressore, Temp_Media_Aspiraz_tra_Dew_e_Bubble_C, Temp_Media_Mandata_tra_Dew_e_Bubble_C) * MYCHILLER.NumeroCompressori
        If AIR = 1 Then
            ' The condenser rejects the evaporator load plus the compressor power. The factor 860
            ' turns kW into kcal/h, matching BETA_cal_h_x_K. For example, 100 kW gives 86000
            ' kcal/h; with BETA 8600 that is a 10 K rise, so air at 35 °C gives TC 45 °C.
            QCondCalc = Resa_frig_compress_kW + Pot_ass_compress_kW
            TC_calc_C = (QCondCalc * 860) / BETA_cal_h_x_K + Temp_aria_raffreddamento_C
            MTDcalc = TC_calc_C - Temp_aria_raffreddamento_C
        Else

            ' MTDcalc is not assigned on this path, so MTD_MTDcalc below uses whatever MTDcalc
            ' already holds.
            condensacqua(CDbl(Resa_frig_compress_kW + Pot_ass_compress_kW) * 860, WH2O, DPAC, TUSAC)
        End If

        If Geometria = "Tubo in Tubo" Then
            ' This is the annulus area: the water tube bore minus the freon tubes inside it, with
            ' π taken as 3.14.
            Velocità_acqua_m_s = (Portata_acqua_l_h / (3600 * 1000)) / (((3.14 * Diametro_interno_tubo_acqua_m ^ 2) / 4) - ((Numero_tubi_freon * 3.14 * Diametro_esterno_tubi_freon_m ^ 2) / 4))
            Deq_idraulico_lato_acqua_m = DeqIdraulicoTubiCoassiali(Diametro_interno_tubo_acqua_m, Diametro_esterno_tubi_freon_m, Numero_tubi_freon)
            Deq_termodinamico_lato_acqua_m = DeqTermodinamicoTubiCoassiali(Diametro_interno_tubo_acqua_m, Diametro_esterno_tubi_freon_m, Numero_tubi_freon)
            ' All water and glycol properties are evaluated at the mean of the water inlet and
            ' outlet temperatures.
            Ro_densità_acqua_kg_m3 = RoAcquaGli((Temp_ingr_acqua_evap_C + Temp_usc_acqua_evap_C) / 2, Percent_peso_glicole_etilenico_)
            cp_acqua_j_kg_C = 1000 * CpAcquaGli((Temp_ingr_acqua_evap_C + Temp_usc_acqua_evap_C) / 2, Percent_peso_glicole_etilenico_)
            mu_viscosità_dinamica_H2O_a_20C_kg_m_s = MuAcquaGli((Temp_ingr_acqua_evap_C + Temp_usc_acqua_evap_C) / 2, Percent_peso_glicole_etilenico_)
            lambda_conduttività_acqua_a_20C_W_m_K = LambdaAcquaGli((Temp_ingr_acqua_evap_C + Temp_usc_acqua_evap_C) / 2, Percent_peso_glicole_etilenico_)
            Reynolds_idraulico = Reynolds(Velocità_acqua_m_s, Deq_idraulico_lato_acqua_m, Ro_densità_acqua_kg_m3, mu_viscosità_dinamica_H2O_a_20C_kg_m_s)
            Reynolds_termodinamico = Reynolds(Velocità_acqua_m_s, Deq_termodinamico_lato_acqua_m, Ro_densità_acqua_kg_m3, mu_viscosità_dinamica_H2O_a_20C_kg_m_s)
            NumeroPrandtl = Prandtl(cp_acqua_j_kg_C, mu_viscosità_dinamica_H2O_a_20C_kg_m_s, lambda_conduttività_acqua_a_20C_W_m_K)
            ' This is the Dittus-Boelter correlation, with the 0.3 exponent used for a cooled
            ' fluid.
            NumeroNusselt = 0.023 * (Reynolds_termodinamico ^ 0.8) * (NumeroPrandtl ^ 0.3)
            ' This is a log-mean difference. Both end differences must be positive and unequal, or
            ' Log fails or the division gives NaN. All three geometries clamp
            ' Temp_Evap_IN_C first.
            If Temp_Evap_IN_C >= Temp_usc_acqua_evap_C Then Temp_Evap_IN_C = Temp_usc_acqua_evap_C - 1
            ' The inlet end difference is water in minus suction dew; the outlet end is water out
            ' minus evaporator inlet. For example, 12-2=10 and 7-3=4 give (10-4)/ln(2.5) ≈ 6.55 K.
            DTML_C = (Temp_ingr_acqua_evap_C - Temp_Dew_aspiraz_compress_C - (Temp_usc_acqua_evap_C - Temp_Evap_IN_C)) / Log((Temp_ingr_acqua_evap_C - Temp_Dew_aspiraz_compress_C) / (Temp_usc_acqua_evap_C - Temp_Evap_IN_C))
            Alfa_coefficiente_di_scambio_H2O_W_m2_K = NumeroNusselt * lambda_conduttività_acqua_a_20C_W_m_K / Deq_termodinamico_lato_acqua_m
            ' The refrigerant film coefficient comes in kcal/(h·m²·K), and 1.163 turns it into
            ' W/(m²·K). It uses the compressor capacity in kcal/h.
            Alfa_coefficiente_di_scambio_R407C_W_m2_K = 1.163 * hREFRIG_R407C(C_alfa_R407C, Resa_frig_compress_kW * 860, Numero_tubi_freon)
            ' The overall conductance is the surface over the sum of the two film resistances and
            ' a wall term: half the tube OD minus ID, divided by 386. The result is then scaled by
            ' Fatt_Corr_Evaporatore.
            Ks_disponibile_W_K = (Superficie_di_scambio_media_H2O_Freon_m2 / (((1 / Alfa_coefficiente_di_scambio_H2O_W_m2_K) + (1 / Alfa_coefficiente_di_scambio_R407C_W_m2_K)) + ((Diametro_esterno_tubi_freon_m - Diametro_interno_tubi_freon_m) / 2 / 386))) * Fatt_Corr_Evaporatore
            ' Required conductance is the required duty in W over the log-mean difference, so 50
            ' kW at 6.55 K needs about 7634 W/K.
            Ks_necessario_W_K = (Resa_frig_Necessaria_kW * 1000) / DTML_C
            DP_Refrigerante_C = DPfreon_R407C(Temp_Media_Aspiraz_tra_Dew_e_Bubble_C, REFR, C_Dp_Refrigerante, Numero_tubi_freon, Numero_tubi_freon, Lunghezza_tubi_freon_m, Resa_frig_compress_kW * 860)
            ' DPfreon_R407C returns a value that is scaled by 18 into the kPa figure fed back into
            ' P_Evap_IN on the next call.
            DP_Refrigerante_kPa = DP_Refrigerante_C * 18
            ' This is a friction loss with a fixed factor of 0.035 over the freon tube length.
            ' Dividing by 1000 turns Pa into kPa.
            DP_H2O_kPa = (0.035 * Lunghezza_tubi_freon_m * Ro_densità_acqua_kg_m3 * Velocità_acqua_m_s ^ 2) / (2 * Deq_idraulico_lato_acqua_m * 1000)
            ' Above 1, the available surface conductance is smaller than the duty requires.
            Ksneces_KSdisp = Ks_necessario_W_K / Ks_disponibile_W_K
        End If


        If Geometria = "Circuiti" Then
            ' The water speed is the flow in m³/s divided by the frontal area. Unlike the
            ' tube-in-tube branch, it writes Velocità_H2O_m_s rather than Velocità_acqua_m_s.
            Velocità_H2O_m_s = Portata_acqua_l_h / (3600 * 1000 * Sup_frontale_m2)
            DP_Refrigerante_C = DPfreon_R407C(Temp_Media_Aspiraz_tra_Dew_e_Bubble_C, REFR, C_Dp_Refrigerante, N_tubi_refrig_n, Num_circuiti_refrig, Lunghezza_pacco_m, Resa_frig_compress_kW * 860)
            DP_Refrigerante_kPa = DP_Refrigerante_C * 18
            ' Machines with indice 310 or 360 use fitted curves for water pressure drop and
            ' conductance. All others use the DPw_ICE, hW_ICE and hREFRIG_R407C correlations.
            Select Case MYCHILLER.indice
                Case 310, 360
                    ' The flow is in m³/h here, e.g. 10000 l/h enters as 10.
                    DP_acqua_bar = 0.00018 * (Portata_acqua_l_h / 1000) ^ 1.9125
                Case Else
                    DP_acqua_bar = DPw_ICE(a_DP, (Temp_ingr_acqua_evap_C + Temp_usc_acqua_evap_C) / 2, Percent_peso_glicole_etilenico_, Portata_acqua_l_h, Sup_frontale_m2)
            End Select

            ' Multiplying bar by 100 gives kPa.
            DP_H2O_kPa = (DP_acqua_bar * 100)
            If Temp_Evap_IN_C >= Temp_usc_acqua_evap_C Then Temp_Evap_IN_C = Temp_usc_acqua_evap_C - 1
            DTML_C = (Temp_ingr_acqua_evap_C - Temp_Dew_aspiraz_compress_C - (Temp_usc_acqua_evap_C - Temp_Evap_IN_C)) / Log((Temp_ingr_acqua_evap_C - Temp_Dew_aspiraz_compress_C) / (Temp_usc_acqua_evap_C - Temp_Evap_IN_C))
            ' This is the same required conductance as the tube-in-tube branch, but in kcal/(h·K).
            KS_Necess_kcal_h_C = Resa_frig_Necessaria_kW * 860 / DTML_C
            hH2O_kcal_m2_h_C = hW_ICE((Temp_ingr_acqua_evap_C + Temp_usc_acqua_evap_C) / 2, Percent_peso_glicole_etilenico_, Portata_acqua_l_h, Sup_frontale_m2, ChH2O)
            hR407C_kcal_m2_h_C = hREFRIG_R407C(ChR407C, Resa_frig_compress_kW * 860, Num_circuiti_refrig)

            Select Case MYCHILLER.indice
                Case 310, 360
                    ' The fitted conductance depends only on suction pressure and glycol percent.
                    ' It is then scaled by 860, like the other kcal/h figures.
                    KS_Disp_kcal_h_C = 860 * (4.368 + 6.14 * Pressione_aspiraz_compress_bara + (0.0241 - 0.0218 * Pressione_aspiraz_compress_bara) * Percent_peso_glicole_etilenico_)
                Case Else
                    ' The conductance is the exchange surface over the sum of the water and
                    ' refrigerant film resistances, with no wall term.
                    KS_Disp_kcal_h_C = Sup_di_scambio_m2 / ((1 / hH2O_kcal_m2_h_C) + (1 / hR407C_kcal_m2_h_C))
            End Select
            Ksneces_KSdisp = KS_Necess_kcal_h_C / KS_Disp_kcal_h_C
        End If

        If Geometria = "Piastre" Then
            ' For plates, capacity and power are recomputed at dew temperatures, replacing the
            ' values from above. The condenser balance was already computed with the
            ' mean-temperature values. Temp_Dew_mandata_compress_C is refreshed only when AIR = 1.
            Resa_frig_compress_kW = ComprPResa(Compressore, Temp_Dew_aspiraz_compress_C, Temp_Dew_mandata_compress_C) * MYCHILLER.NumeroCompressori
            Pot_ass_compress_kW = ComprPAss(Compressore, Temp_Dew_aspiraz_compress_C, Temp_Dew_mandata_compress_C) * MYCHILLER.NumeroCompressori
            Velocità_H2O_m_s = Portata_acqua_l_h / (3600 * 1000 * Sup_frontale_m2)
            DP_Refrigerante_C = DPfreon_R407C(Temp_Media_Aspiraz_tra_Dew_e_Bubble_C, REFR, C_Dp_Refrigerante, N_tubi_refrig_n, Num_circuiti_refrig, Lunghezza_pacco_m, Resa_frig_compress_kW * 860)
            DP_Refrigerante_kPa = DP_Refrigerante_C * 18
            ' Water pressure drop follows a power law of 1.8 on flow in m³/h, normalized by
            ' Coeff_flow1.
            DP_H2O_kPa = Coeff_perd1 * (Portata_acqua_l_h / (1000 * Coeff_flow1)) ^ 1.8
            If Temp_Evap_IN_C >= Temp_usc_acqua_evap_C Then Temp_Evap_IN_C = Temp_usc_acqua_evap_C - 1
            ' Litres are treated as kilograms, so 36000 l/h over 10 plates gives 1 kg/s per plate.
            Portata_kg_s_piastra = Portata_acqua_l_h / (3600 * Numero_piastre)
            deltaTev = Temp_usc_acqua_evap_C - Temp_Dew_aspiraz_compress_C
            ' ComprPResa is reused with the Evaporatore data. It is evaluated at the per-plate
            ' flow and the water-out minus dew difference, and the result is multiplied by the
            ' plate count.
            Potenza_evaporatore_kW = ComprPResa(Evaporatore, Portata_kg_s_piastra, deltaTev) * Numero_piastre
            ' Here the ratio compares compressor capacity with evaporator capacity, not
            ' conductances. Above 1, the plates cannot absorb what the compressors deliver.
            Ksneces_KSdisp = Resa_frig_compress_kW / Potenza_evaporatore_kW
        End If

        ' This compares the condensing difference from pressure with the one from the heat
        ' balance. It divides by zero if MTDcalc is 0.
        MTD_MTDcalc = MTDcond / MTDcalc
        ' Above 1, the compressors deliver less than the water load requires.
        PResaNeces_PResaDisp = Resa_frig_Necessaria_kW / Resa_frig_compress_kW

        ' Debug.Print output appears only in builds where DEBUG is defined. The count separates
        ' the trace of successive calls.
        giro = giro + 1
        Debug.Print("Pressione_mandata_compressore_bara=" & Pressione_mand_compress_bara)
        Debug.Print("Pressione_aspirazione_compressore_bara=" & Pressione_aspiraz_compress_bara)
        Debug.Print("Temp_Dew_aspiraz_compress_C=" & Temp_Dew_aspiraz_compress_C)
        Debug.Print("Temp_Bubble_aspiraz_compress_C=" & Temp_Bubble_aspiraz_compress_C)
        Debug.Print("Temp_Media_Aspiraz_tra_Dew_e_Bubble_C=" & Temp_Media_Aspiraz_tra_Dew_e_Bubble_C)
        Debug.Print("Portata_acqua_m3_s=" & Portata_acqua_m3_s)
        Debug.Print("Resa_frig_Necessaria_kW=" & Resa_frig_Necessaria_kW)
        Debug.Print("Temp_Dew_aspiraz_compress_C=" & Temp_Dew_aspiraz_compress_C)
        Debug.Print("P_Evap_IN=" & P_Evap_IN)
        Debug.Print("Temp_Evap_IN_C=" & Temp_Evap_IN_C)
        Debug.Print("BetaCond=" & BETA_cal_h_x_K)

        Debug.Print("Temp_Dew_mandata_compress_C=" & Temp_Dew_mandata_compress_C)
        Debug.Print("Temp_Bubble_mandata_compress_C=" & Temp_Bubble_mandata_compress_C)
        Debug.Print("Temp_Media_Mandata_tra_Dew_e_Bubble_C=" & Temp_Media_Mandata_tra_Dew_e_Bubble_C)
        Debug.Print("MTDcond=" & MTDcond)
        Debug.Print("Resa_frig_compress_kW=" & Resa_frig_compress_kW)
        Debug.Print("Pot_ass_compress_kW=" & Pot_ass_compress_kW)
        Debug.Print("Q_Cond_calc=" & QCondCalc)
        Debug.Print("TC_calc_C=" & TC_calc_C)
        Debug.Print("MTDCalc=" & MTDcalc)
        Debug.Print("Velocità_H2O_m_s=" & Velocità_H2O_m_s)
        Debug.Print("DP_Refrigerante_C=" & DP_Refrigerante_C)
        Debug.Print("DP_Refrigerante_kPa=" & DP_Refrigerante_kPa)
        Debug.Print("DP_acqua_bar=" & DP_acqua_bar)
        Debug.Print("DP_H2O_kPa=" & DP_H2O_kPa)
        Debug.Print("Temp_Evap_IN_C=" & Temp_Evap_IN_C)
        Debug.Print("DTML_C=" & DTML_C)
        Debug.Print("KS_Necess_kcal_h_C=" & KS_Necess_kcal_h_C)
        Debug.Print("hH2O_kcal_m2_h_C=" & hH2O_kcal_m2_h_C)
        Debug.Print("hR407C_kcal_m2_h_C=" & hR407C_kcal_m2_h_C)
        Debug.Print("KS_Disp_kcal_h_C=" & KS_Disp_kcal_h_C)
        Debug.Print("Ksneces_KSdisp=" & Ksneces_KSdisp)
        Debug.Print("MTD_MTDcalc=" & MTD_MTDcalc)
        Debug.Print("PResaNeces_PResaDisp=" & PResaNeces_PResaDisp)
        Debug.Print("******" & giro & "************")

    End Sub
End Module
