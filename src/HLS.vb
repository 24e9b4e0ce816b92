''' <summary>
''' Computes design and check values for a family of water chillers, chosen by a model number.
''' CalcolaCostanti_HLS loads the evaporator constants. MODELLI_HLS loads compressor, condenser and
''' correction data, folds them into BETA_cal_h_x_K, and then calls Caratteristiche_HLS for supply,
''' size, weight and fittings. Valori_Primo_Tentativo_HLS sets starting suction and discharge
''' pressures from whichever form input is hidden. Aggiornamento_Calcolo_HLS turns those pressures,
''' the water temperatures and flow, and the loaded constants into capacities, heat-transfer
''' coefficients, pressure drops and three need-to-available ratios. All results pass through shared
''' variables rather than return values, so the constants and pressures must be set before
''' Aggiornamento_Calcolo_HLS runs.
''' </summary>
Module HLS

    ''' <summary>
    ''' Sets first-guess compressor suction and discharge pressures (bara) for model indice, and in
    ''' some branches also the water flow or the outlet water temperature. An indice that matches no
    ''' case leaves the pressures as they were.
    ''' </summary>
    Public Sub Valori_Primo_Tentativo_HLS(ByVal indice)

        ' Exactly one branch runs, chosen by the first hidden input box in this order: 0, then 3,
        ' then 6. If none is hidden, no value is changed.
        If frmPrincipale.MaskEdBox_0.Visible = False Then

            ' Every fit in this branch takes the evaporator inlet water temperature in °C, read
            ' once into this local. No range check is applied, so each polynomial is evaluated for
            ' whatever value is given.
            Dim temp_acq_C As Double = Temp_ingr_acqua_evap_C
            ' Only models 5 to 57 have fits here. For 76, 90 or 116 nothing inside the Select is
            ' assigned, yet the l/h conversion and the drop correction after End Select still run
            ' on whatever flow and pressures were held before.
            Select Case indice
                Case 5
                    ' Example for model 5 at 12 °C inlet: 0.01728 − 0.0864 + 0.3984 + 0.3686 =
                    ' 0.698 m3/h.
                    Portata_acqua_m3_h = ((10 ^ -5) * temp_acq_C ^ 3 - 0.0006 * temp_acq_C ^ 2 + 0.0332 * temp_acq_C + 0.3686)
                    ' Example for model 5 at 12 °C inlet: 0.0166 − 0.0691 + 0.3744 + 1.0596 +
                    ' 3.2297 = 4.61 bara suction.
                    Pressione_aspiraz_compress_bara = 0.0000008 * temp_acq_C ^ 4 - 0.00004 * temp_acq_C ^ 3 + 0.0026 * temp_acq_C ^ 2 + 0.0883 * temp_acq_C + 3.2297
                    ' Example for model 5 at 12 °C inlet: 0.4228 × 12 + 14.62 = 19.69 bara.
                    Pressione_mand_compress_bara = 0.4228 * temp_acq_C + 14.62
                ' Model 7 uses straight lines in the inlet temperature for flow and discharge, and
                ' a quartic only for suction.
                Case 7
                    ' Example at 12 °C inlet: 0.0271 × 12 + 0.6559 = 0.981 m3/h, and the discharge
                    ' line below gives 0.2871 × 12 + 14.524 = 17.97 bara.
                    Portata_acqua_m3_h = 0.0271 * temp_acq_C + 0.6559
                    Pressione_aspiraz_compress_bara = 0.0000001 * temp_acq_C ^ 4 + 0.000009 * temp_acq_C ^ 3 + 0.0015 * temp_acq_C ^ 2 + 0.1107 * temp_acq_C + 3.3227
                    Pressione_mand_compress_bara = 0.2871 * temp_acq_C + 14.524
                Case 10
                    ' Example at 12 °C inlet: 0.0432 × 12 + 0.7655 = 1.284 m3/h.
                    Portata_acqua_m3_h = 0.0432 * temp_acq_C + 0.7655
                    ' 0.06 × 10^-6 is 6E-08.
                    Pressione_aspiraz_compress_bara = 0.06 * 10 ^ -6 * temp_acq_C ^ 4 + 0.00001 * temp_acq_C ^ 3 + 0.0014 * temp_acq_C ^ 2 + 0.106 * temp_acq_C + 3.4625
                    ' Example at 12 °C inlet: −0.0207 + 0.0173 + 0.2448 + 2.988 + 13.989 = 17.22
                    ' bara discharge.
                    Pressione_mand_compress_bara = -0.000001 * temp_acq_C ^ 4 + 0.00001 * temp_acq_C ^ 3 + 0.0017 * temp_acq_C ^ 2 + 0.249 * temp_acq_C + 13.989
                Case 15
                    Portata_acqua_m3_h = (-0.0000001 * temp_acq_C ^ 4 - 0.000007 * temp_acq_C ^ 3 + 0.0006 * temp_acq_C ^ 2 + 0.0551 * temp_acq_C + 1.1978)
                    Pressione_aspiraz_compress_bara = 0.0000001 * temp_acq_C ^ 4 + 0.000008 * temp_acq_C ^ 3 + 0.0015 * temp_acq_C ^ 2 + 0.124 * temp_acq_C + 3.6644
                    ' 3.0000000000000004E-05 differs from 0.00003 only in its trailing digits, so
                    ' this cubic coefficient acts as 0.00003. The same holds for the other long
                    ' E-05, E-06 and E-08 literals in the cases below.
                    Pressione_mand_compress_bara = 0.00000005 * temp_acq_C ^ 4 - 3.0000000000000004E-05 * temp_acq_C ^ 3 + 0.0033 * temp_acq_C ^ 2 + 0.2156 * temp_acq_C + 14.399
                Case 22
                    ' Example at 12 °C inlet: 0.0017 − 0.0173 + 0.1152 + 0.8724 + 2.0348 = 3.01
                    ' m3/h for model 22.
                    Portata_acqua_m3_h = 0.00000008 * temp_acq_C ^ 4 - 0.00001 * temp_acq_C ^ 3 + 0.0008 * temp_acq_C ^ 2 + 0.0727 * temp_acq_C + 2.0348
                    Pressione_aspiraz_compress_bara = 0.0000001 * temp_acq_C ^ 4 + 0.000006 * temp_acq_C ^ 3 + 0.0013 * temp_acq_C ^ 2 + 0.1121 * temp_acq_C + 3.427
                    Pressione_mand_compress_bara = -0.0000002 * temp_acq_C ^ 4 + 0.000003 * temp_acq_C ^ 3 + 0.0023 * temp_acq_C ^ 2 + 0.1504 * temp_acq_C + 14.571
                Case 29
                    Portata_acqua_m3_h = 0.0000002 * temp_acq_C ^ 4 - 3.0000000000000004E-05 * temp_acq_C ^ 3 + 0.0017 * temp_acq_C ^ 2 + 0.0757 * temp_acq_C + 2.7924
                    Pressione_aspiraz_compress_bara = -0.00000004 * temp_acq_C ^ 4 + 0.00001 * temp_acq_C ^ 3 + 0.0012 * temp_acq_C ^ 2 + 0.1141 * temp_acq_C + 3.3987
                    Pressione_mand_compress_bara = -6.000000000000001E-08 * temp_acq_C ^ 4 - 0.00002 * temp_acq_C ^ 3 + 0.0044 * temp_acq_C ^ 2 + 0.1571 * temp_acq_C + 15.769
                Case 39
                    ' At 0 °C inlet every fit reduces to its constant term. For model 39 that is
                    ' 3.64 m3/h, 3.49 bara suction and 14.83 bara discharge.
                    Portata_acqua_m3_h = 0.0000003 * temp_acq_C ^ 4 - 0.00004 * temp_acq_C ^ 3 + 0.0025 * temp_acq_C ^ 2 + 0.1076 * temp_acq_C + 3.6448
                    Pressione_aspiraz_compress_bara = 3.0000000000000004E-08 * temp_acq_C ^ 4 + 0.000008 * temp_acq_C ^ 3 + 0.0013 * temp_acq_C ^ 2 + 0.1181 * temp_acq_C + 3.4943
                    Pressione_mand_compress_bara = -0.0000003 * temp_acq_C ^ 4 - 0.000002 * temp_acq_C ^ 3 + 0.0036 * temp_acq_C ^ 2 + 0.1365 * temp_acq_C + 14.827
                Case 46
                    Portata_acqua_m3_h = 0.0000002 * temp_acq_C ^ 4 - 0.00004 * temp_acq_C ^ 3 + 0.0032 * temp_acq_C ^ 2 + 0.108 * temp_acq_C + 4.6342
                    Pressione_aspiraz_compress_bara = 0.00000009 * temp_acq_C ^ 4 + 4.9999999999999996E-06 * temp_acq_C ^ 3 + 0.0011 * temp_acq_C ^ 2 + 0.1093 * temp_acq_C + 3.2428
                    Pressione_mand_compress_bara = 0.0000006 * temp_acq_C ^ 4 - 0.00005 * temp_acq_C ^ 3 + 0.005 * temp_acq_C ^ 2 + 0.1448 * temp_acq_C + 16.031
                Case 57
                    ' Model 57 has the largest flow fit here. At 0 °C inlet it starts from its
                    ' constant 5.41 m3/h and rises by about 0.17 m3/h per degree near that point.
                    Portata_acqua_m3_h = 0.00000007 * temp_acq_C ^ 4 - 0.00004 * temp_acq_C ^ 3 + 0.0032 * temp_acq_C ^ 2 + 0.1657 * temp_acq_C + 5.4141
                    Pressione_aspiraz_compress_bara = 0.00000002 * temp_acq_C ^ 4 + 0.000009 * temp_acq_C ^ 3 + 0.0011 * temp_acq_C ^ 2 + 0.1093 * temp_acq_C + 3.328
                    Pressione_mand_compress_bara = -0.00000004 * temp_acq_C ^ 4 - 0.000007 * temp_acq_C ^ 3 + 0.0033 * temp_acq_C ^ 2 + 0.1488 * temp_acq_C + 15.099
            End Select
            ' Only the l/h flow receives the ΔT correction below, and Portata_acqua_m3_h keeps the
            ' uncorrected polynomial value. Aggiornamento_Calcolo_HLS rebuilds m3/h from l/h, so
            ' l/h is the figure that carries through.
            Portata_acqua_l_h = Portata_acqua_m3_h * 1000
            ' diff00 is the evaporator water temperature drop in K. At exactly 5 K neither
            ' correction below runs. Both sets of curves evaluate to about 1 there (suction 0.999
            ' and 0.997, flow 1.0004 and 1.0035), so the result barely jumps across 5 K.
            Dim diff00 As Double = Temp_ingr_acqua_evap_C - Temp_usc_acqua_evap_C
            ' A zero drop, or a negative one where the outlet is not below the inlet, also lands
            ' here and gets the largest factors: at 0 K suction ×1.1585, discharge ×1.0814 and
            ' flow ×7.7449.
            If diff00 < 5 Then
                ' Example at a 3 K drop: suction ×1.063, discharge ×1.033, flow ×1.764.
                Pressione_aspiraz_compress_bara = Pressione_aspiraz_compress_bara * (1.1585 - 0.0319 * (diff00))
                Pressione_mand_compress_bara = Pressione_mand_compress_bara * (1.0814 - 0.0161 * (diff00))
                ' The flow factor falls steeply as the drop approaches 5 K. At 1 K it is −0.0598 +
                ' 0.8008 − 3.8579 + 7.7449 = 4.628, against 1.764 at 3 K.
                Portata_acqua_l_h = Portata_acqua_l_h * (-0.0598 * (diff00) ^ 3 + 0.8008 * (diff00) ^ 2 - 3.8579 * (diff00) + 7.7449)
            End If
            If diff00 > 5 Then
                ' Example at a 10 K drop: suction ×0.864, discharge ×0.943, flow ×0.472.
                Pressione_aspiraz_compress_bara = Pressione_aspiraz_compress_bara * (1.1302 - 0.0266 * (diff00))
                ' At a 15 K drop the suction factor is 1.1302 − 0.399 = 0.731 and this discharge
                ' factor 1.0608 − 0.177 = 0.884.
                Pressione_mand_compress_bara = Pressione_mand_compress_bara * (1.0608 - 0.0118 * (diff00))
                ' The cubic keeps falling with larger drops. At 15 K it is −6.075 + 12.6 − 9.4695
                ' + 2.985 = 0.04, so the l/h flow is cut to about 4 % of the polynomial value.
                Portata_acqua_l_h = Portata_acqua_l_h * (-0.0018 * (diff00) ^ 3 + 0.056 * (diff00) ^ 2 - 0.6313 * (diff00) + 2.985)
            End If

        ElseIf frmPrincipale.MaskEdBox_3.Visible = False Then

            ' The bands are tested from the top and the first match wins, so thresholds must stay
            ' in descending order. An outlet temperature below −10 °C matches none and leaves the
            ' pressures unchanged. Example: 7 °C for model 5 falls in the >= 5 band, giving 4.7
            ' and 16 bara.
            Select Case indice
                ' The values are fixed steps and are not interpolated. For model 5, 9.9 °C falls
                ' in the >= 5 band (4.7 and 16 bara) while 10 °C gives 5.5 and 17.5, a jump of 0.8
                ' and 1.5 bar at the boundary.
                Case 5
                    ' Each threshold is inclusive, so a value exactly on a boundary takes the
                    ' higher band. Anything at or above 20 °C gets the top pair, however high it
                    ' is.
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 7.1
                            Pressione_mand_compress_bara = 19.9
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.5
                            Pressione_mand_compress_bara = 19
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 5.5
                            Pressione_mand_compress_bara = 17.5
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 4.7
                            Pressione_mand_compress_bara = 16
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4
                            Pressione_mand_compress_bara = 15
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 14
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 13
                    End Select


                ' Model 7 uses the same seven 5 K bands as model 5 but with higher discharge
                ' pressures, for example 17.3 bara against 16 in the >= 5 band.
                Case 7
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 7.5
                            Pressione_mand_compress_bara = 21.7
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.5
                            Pressione_mand_compress_bara = 20.5
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 5.6
                            Pressione_mand_compress_bara = 18.7
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 4.8
                            Pressione_mand_compress_bara = 17.3
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4.1
                            Pressione_mand_compress_bara = 16
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 14.8
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 14
                    End Select


                ' Example for model 10: 12 °C falls in the >= 10 band, 5.6 and 16.8 bara.
                Case 10
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 7.4
                            Pressione_mand_compress_bara = 19.2
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.4
                            Pressione_mand_compress_bara = 18
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 5.6
                            Pressione_mand_compress_bara = 16.8
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 4.8
                            Pressione_mand_compress_bara = 16
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4.1
                            Pressione_mand_compress_bara = 14.4
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 13.4
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 12.4
                    End Select


                ' In every band model 15 has the highest suction value in this table, from 3.2
                ' bara at −10 °C to 8 bara at 20 °C and above.
                Case 15
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 8
                            Pressione_mand_compress_bara = 20.3
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.9
                            Pressione_mand_compress_bara = 18.8
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 6
                            Pressione_mand_compress_bara = 17.4
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 5.2
                            Pressione_mand_compress_bara = 16.2
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4.4
                            Pressione_mand_compress_bara = 15
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.7
                            Pressione_mand_compress_bara = 14
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3.2
                            Pressione_mand_compress_bara = 13
                    End Select
                ' Model 22 has the narrowest discharge range in this table, 13.4 to 18.5 bara
                ' across all seven bands.
                Case 22
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 7.3
                            Pressione_mand_compress_bara = 18.5
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.4
                            Pressione_mand_compress_bara = 17.4
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 5.5
                            Pressione_mand_compress_bara = 16.4
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 4.8
                            Pressione_mand_compress_bara = 15.5
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4.1
                            Pressione_mand_compress_bara = 14.6
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 14
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 13.4
                    End Select
                ' Example for model 29: 7 °C falls in the >= 5 band, 4.8 and 16.5 bara.
                Case 29
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 7.4
                            Pressione_mand_compress_bara = 20.3
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.4
                            Pressione_mand_compress_bara = 18.8
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 5.6
                            Pressione_mand_compress_bara = 17.7
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 4.8
                            Pressione_mand_compress_bara = 16.5
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4.1
                            Pressione_mand_compress_bara = 15.6
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 14.9
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 14.4
                    End Select
                ' Example for model 39: −3 °C falls in the >= −5 band, 3.5 and 14.5 bara.
                Case 39
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 7.5
                            Pressione_mand_compress_bara = 19.7
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.5
                            Pressione_mand_compress_bara = 18.3
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 5.7
                            Pressione_mand_compress_bara = 17.2
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 4.9
                            Pressione_mand_compress_bara = 16.1
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4.2
                            Pressione_mand_compress_bara = 15.2
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 14.5
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 14
                    End Select
                ' Model 46 has the lowest suction values in the top two bands, 7 and 6.1 bara.
                Case 46
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 7
                            Pressione_mand_compress_bara = 20.4
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.1
                            Pressione_mand_compress_bara = 19.1
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 5.3
                            Pressione_mand_compress_bara = 17.8
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 4.6
                            Pressione_mand_compress_bara = 16.7
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4
                            Pressione_mand_compress_bara = 15.9
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.4
                            Pressione_mand_compress_bara = 15.2
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 14.8
                    End Select
                ' Example for model 57: 16 °C falls in the >= 15 band, 6.2 and 18 bara.
                Case 57
                    Select Case Temp_usc_acqua_evap_C
                        Case Is >= 20
                            Pressione_aspiraz_compress_bara = 7.1
                            Pressione_mand_compress_bara = 19.2
                        Case Is >= 15
                            Pressione_aspiraz_compress_bara = 6.2
                            Pressione_mand_compress_bara = 18
                        Case Is >= 10
                            Pressione_aspiraz_compress_bara = 5.4
                            Pressione_mand_compress_bara = 17
                        Case Is >= 5
                            Pressione_aspiraz_compress_bara = 4.7
                            Pressione_mand_compress_bara = 16
                        Case Is >= 0
                            Pressione_aspiraz_compress_bara = 4
                            Pressione_mand_compress_bara = 15
                        Case Is >= -5
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 14.5
                        Case Is >= -10
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 14
                    End Select
            End Select

        ElseIf frmPrincipale.MaskEdBox_6.Visible = False Then

            ' Thresholds are in m3/h, descending, and the first match wins. A flow below the
            ' lowest threshold leaves the pressures unchanged. Model 15 has only six bands, the
            ' lowest at 1.0. Example: 1.1 m3/h for model 10 gives 4.8 and 15.6 bara.
            Select Case indice
                ' The thresholds scale with model size, from 0.18 m3/h for the lowest model 5 band
                ' to 9.6 m3/h for the top model 57 band, so one flow selects very different
                ' pressures on different models.
                Case 5
                    ' Portata_acqua_m3_h is read as it stands on entry, because this branch never
                    ' computes it. Example: exactly 0.5 m3/h falls in the >= 0.5 band, 5.3 and
                    ' 17.2 bara.
                    Select Case Portata_acqua_m3_h
                        Case Is >= 0.67
                            Pressione_aspiraz_compress_bara = 7.1
                            Pressione_mand_compress_bara = 19.8
                        Case Is >= 0.58
                            Pressione_aspiraz_compress_bara = 6.2
                            Pressione_mand_compress_bara = 18.5
                        Case Is >= 0.5
                            Pressione_aspiraz_compress_bara = 5.3
                            Pressione_mand_compress_bara = 17.2
                        Case Is >= 0.42
                            Pressione_aspiraz_compress_bara = 4.6
                            Pressione_mand_compress_bara = 16
                        Case Is >= 0.34
                            Pressione_aspiraz_compress_bara = 3.9
                            Pressione_mand_compress_bara = 14.8
                        Case Is >= 0.26
                            Pressione_aspiraz_compress_bara = 3.4
                            Pressione_mand_compress_bara = 13.7
                        Case Is >= 0.18
                            Pressione_aspiraz_compress_bara = 2.9
                            Pressione_mand_compress_bara = 12.6
                    End Select
                ' Example for model 7: 0.7 m3/h is at least 0.64 and below 0.75, so it gives 4.8
                ' and 17.2 bara.
                Case 7
                    Select Case Portata_acqua_m3_h
                        Case Is >= 0.97
                            Pressione_aspiraz_compress_bara = 7.5
                            Pressione_mand_compress_bara = 21.7
                        Case Is >= 0.86
                            Pressione_aspiraz_compress_bara = 6.5
                            Pressione_mand_compress_bara = 20.1
                        Case Is >= 0.75
                            Pressione_aspiraz_compress_bara = 5.6
                            Pressione_mand_compress_bara = 18.6
                        Case Is >= 0.64
                            Pressione_aspiraz_compress_bara = 4.8
                            Pressione_mand_compress_bara = 17.2
                        Case Is >= 0.54
                            Pressione_aspiraz_compress_bara = 4.1
                            Pressione_mand_compress_bara = 15.9
                        Case Is >= 0.44
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 14.8
                        Case Is >= 0.34
                            Pressione_aspiraz_compress_bara = 2.9
                            Pressione_mand_compress_bara = 13.7
                    End Select
                Case 10
                    Select Case Portata_acqua_m3_h
                        Case Is >= 1.57
                            Pressione_aspiraz_compress_bara = 7.35
                            Pressione_mand_compress_bara = 19.2
                        Case Is >= 1.38
                            Pressione_aspiraz_compress_bara = 6.4
                            Pressione_mand_compress_bara = 18
                        Case Is >= 1.2
                            Pressione_aspiraz_compress_bara = 5.54
                            Pressione_mand_compress_bara = 16.73
                        ' Exactly 1.0 m3/h takes this band, because the test includes its bound.
                        Case Is >= 1.0
                            Pressione_aspiraz_compress_bara = 4.8
                            Pressione_mand_compress_bara = 15.6
                        Case Is >= 0.8
                            Pressione_aspiraz_compress_bara = 4.1
                            Pressione_mand_compress_bara = 14.4
                        Case Is >= 0.63
                            Pressione_aspiraz_compress_bara = 3.53
                            Pressione_mand_compress_bara = 13.35
                        Case Is >= 0.44
                            Pressione_aspiraz_compress_bara = 3.0
                            Pressione_mand_compress_bara = 12.3
                    End Select
                Case 15
                    Select Case Portata_acqua_m3_h
                        Case Is >= 2.49
                            Pressione_aspiraz_compress_bara = 8.0
                            Pressione_mand_compress_bara = 20.3
                        Case Is >= 2.18
                            Pressione_aspiraz_compress_bara = 6.9
                            Pressione_mand_compress_bara = 18.8
                        Case Is >= 1.9
                            Pressione_aspiraz_compress_bara = 6
                            Pressione_mand_compress_bara = 17.4
                        Case Is >= 1.6
                            Pressione_aspiraz_compress_bara = 5.1
                            Pressione_mand_compress_bara = 16.1
                        Case Is >= 1.3
                            Pressione_aspiraz_compress_bara = 4.36
                            Pressione_mand_compress_bara = 15
                        Case Is >= 1.0
                            Pressione_aspiraz_compress_bara = 3.7
                            Pressione_mand_compress_bara = 14.0
                    End Select
                ' Example for model 22: 2.6 m3/h falls in the >= 2.5 band, 4.7 and 15.4 bara.
                Case 22
                    Select Case Portata_acqua_m3_h
                        Case Is >= 3.84
                            Pressione_aspiraz_compress_bara = 7.3
                            Pressione_mand_compress_bara = 18.5
                        Case Is >= 3.4
                            Pressione_aspiraz_compress_bara = 6.4
                            Pressione_mand_compress_bara = 17.4
                        Case Is >= 3.0
                            Pressione_aspiraz_compress_bara = 5.5
                            Pressione_mand_compress_bara = 16.4
                        Case Is >= 2.5
                            Pressione_aspiraz_compress_bara = 4.7
                            Pressione_mand_compress_bara = 15.4
                        Case Is >= 2.2
                            Pressione_aspiraz_compress_bara = 4.1
                            Pressione_mand_compress_bara = 14.7
                        Case Is >= 1.8
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 13.9
                        Case Is >= 1.5
                            Pressione_aspiraz_compress_bara = 2.9
                            Pressione_mand_compress_bara = 13.3
                    End Select
                ' Example for model 29: 3.5 m3/h falls in the >= 3.1 band, 4.8 and 16.5 bara.
                Case 29
                    Select Case Portata_acqua_m3_h
                        Case Is >= 4.6
                            Pressione_aspiraz_compress_bara = 7.4
                            Pressione_mand_compress_bara = 20.2
                        Case Is >= 4.1
                            Pressione_aspiraz_compress_bara = 6.4
                            Pressione_mand_compress_bara = 18.8
                        Case Is >= 3.6
                            Pressione_aspiraz_compress_bara = 5.6
                            Pressione_mand_compress_bara = 17.7
                        Case Is >= 3.1
                            Pressione_aspiraz_compress_bara = 4.8
                            Pressione_mand_compress_bara = 16.5
                        Case Is >= 2.65
                            Pressione_aspiraz_compress_bara = 4.1
                            Pressione_mand_compress_bara = 15.6
                        Case Is >= 2.3
                            Pressione_aspiraz_compress_bara = 3.5
                            Pressione_mand_compress_bara = 14.9
                        Case Is >= 2.0
                            Pressione_aspiraz_compress_bara = 3
                            Pressione_mand_compress_bara = 14.4
                    End Select
                ' Example for model 39: 5.0 m3/h falls in the >= 4.54 band, 4.9 and 16.1 bara.
                Case 39
                    Select Case Portata_acqua_m3_h
                        Case Is >= 6.9
                            Pressione_aspiraz_compress_bara = 7.5
                            Pressione_mand_compress_bara = 19.65
                        Case Is >= 6.1
                            Pressione_aspiraz_compress_bara = 6.5
                            Pressione_mand_compress_bara = 18.25
                        Case Is >= 5.3
                            Pressione_aspiraz_compress_bara = 5.7
                            Pressione_mand_compress_bara = 17.2
                        Case Is >= 4.54
                            Pressione_aspiraz_compress_bara = 4.9
                            Pressione_mand_compress_bara = 16.1
                        Case Is >= 3.9
                            Pressione_aspiraz_compress_bara = 4.2
                            Pressione_mand_compress_bara = 15.2
                        Case Is >= 3.34
                            Pressione_aspiraz_compress_bara = 3.53
                            Pressione_mand_compress_bara = 14.5
                        Case Is >= 2.9
                            Pressione_aspiraz_compress_bara = 3.0
                            Pressione_mand_compress_bara = 14.0
                    End Select
                ' Example for model 46: 4.0 m3/h falls in the >= 3.8 band, 3.35 and 15.15 bara.
                Case 46
                    Select Case Portata_acqua_m3_h
                        Case Is >= 7.48
                            Pressione_aspiraz_compress_bara = 7
                            Pressione_mand_compress_bara = 20.42
                        Case Is >= 6.6
                            Pressione_aspiraz_compress_bara = 6.2
                            Pressione_mand_compress_bara = 19.1
                        Case Is >= 5.8
                            Pressione_aspiraz_compress_bara = 5.3
                            Pressione_mand_compress_bara = 17.8
                        Case Is >= 5.0
                            Pressione_aspiraz_compress_bara = 5
                            Pressione_mand_compress_bara = 16.7
                        Case Is >= 4.36
                            Pressione_aspiraz_compress_bara = 3.94
                            Pressione_mand_compress_bara = 15.9
                        Case Is >= 3.8
                            Pressione_aspiraz_compress_bara = 3.35
                            Pressione_mand_compress_bara = 15.15
                        Case Is >= 3.4
                            Pressione_aspiraz_compress_bara = 2.8
                            Pressione_mand_compress_bara = 14.6
                    End Select
                ' Example for model 57: 7.0 m3/h falls in the >= 6.3 band, 4.7 and 16 bara. Below
                ' 3.9 m3/h no band matches.
                Case 57
                    Select Case Portata_acqua_m3_h
                        Case Is >= 9.6
                            Pressione_aspiraz_compress_bara = 7.1
                            Pressione_mand_compress_bara = 19.15
                        Case Is >= 8.4
                            Pressione_aspiraz_compress_bara = 6.2
                            Pressione_mand_compress_bara = 18
                        Case Is >= 7.3
                            Pressione_aspiraz_compress_bara = 5.4
                            Pressione_mand_compress_bara = 16.9
                        Case Is >= 6.3
                            Pressione_aspiraz_compress_bara = 4.7
                            Pressione_mand_compress_bara = 16
                        Case Is >= 5.4
                            Pressione_aspiraz_compress_bara = 4
                            Pressione_mand_compress_bara = 15.1
                        Case Is >= 4.6
                            Pressione_aspiraz_compress_bara = 3.4
                            Pressione_mand_compress_bara = 14.4
                        Case Is >= 3.9
                            Pressione_aspiraz_compress_bara = 2.9
                            Pressione_mand_compress_bara = 13.85
                    End Select
            End Select
            ' These flow bands run after the model table and overwrite its pressures whenever one
            ' matches. They also reset the outlet water temperature, and their values are the same
            ' for every model. They read Portata_acqua_l_h, while the table above read
            ' Portata_acqua_m3_h, and nothing in this branch converts one into the other. The
            ' three middle bands also require flowr to be below their upper bound.
            If Portata_acqua_l_h < 60 Then
                ' This first band has no flowr test. Its −5 °C outlet temperature is below zero,
                ' so a later MODELLI_HLS call takes the sub-zero correction path, and
                ' Aggiornamento_Calcolo_HLS uses −5 °C in its log-mean difference and required
                ' capacity.
                Pressione_mand_compress_bara = 14
                Pressione_aspiraz_compress_bara = 3
                Temp_usc_acqua_evap_C = -5
            End If
            ' These Ifs are independent rather than ElseIf, so several can match in turn and the
            ' last match wins. With flowr not below 100, a flow of 60 to 99 l/h matches no band
            ' and keeps the pressures from the model table.
            If (Portata_acqua_l_h >= 60 And flowr < 100) Then
                Pressione_mand_compress_bara = 14.5
                Pressione_aspiraz_compress_bara = 4
                Temp_usc_acqua_evap_C = 3
            End If
            ' Example: 150 l/h with flowr 250 gives 16 and 5 bara and an 8 °C outlet. With flowr
            ' 50, the same 150 l/h also matches the band before, but this band runs later and its
            ' values stand.
            If (Portata_acqua_l_h >= 100 And flowr < 300) Then
                Pressione_mand_compress_bara = 16
                Pressione_aspiraz_compress_bara = 5
                Temp_usc_acqua_evap_C = 8
            End If
            ' Example: 400 l/h with flowr 450 ends on 16.5 and 5.5 bara and 11 °C. With flowr 200
            ' it first matches the >= 100 band, and this band then overwrites it.
            If (Portata_acqua_l_h >= 300 And flowr < 600) Then
                Pressione_mand_compress_bara = 16.5
                Pressione_aspiraz_compress_bara = 5.5
                Temp_usc_acqua_evap_C = 11
            End If
            ' This band runs last, so at 600 l/h or more it overrides any earlier band. Example:
            ' 700 l/h with flowr 500 first matches the >= 300 band and ends on 17.5 and 6 bara and
            ' 12 °C.
            If Portata_acqua_l_h >= 600 Then
                Pressione_mand_compress_bara = 17.5
                Pressione_aspiraz_compress_bara = 6
                Temp_usc_acqua_evap_C = 12
            End If
        End If

    End Sub


    ''' <summary>
    ''' Loads the evaporator constants read by Aggiornamento_Calcolo_HLS. Ft and the C and D
    ''' coefficients are shared by all models. Models 76, 90 and 116 have no case here, so their
    ''' per-model constants keep whatever was last assigned.
    ''' </summary>
    Public Sub CalcolaCostanti_HLS(ByVal indice)

        ' Ft is the share of compressor absorbed power added to the condenser heat. C1, C2, D1 and
        ' D2 feed the refrigerant pressure drop.
        Ft = 0.9
        ' These four are assigned before the Select, so every call sets them, including one whose
        ' indice has no case.
        coeff_C1 = 2.967
        coeff_C2 = -0.0498
        ' Example at 10 bara discharge: the pressure-drop coefficient is 2.967 − 0.498 = 2.469 and
        ' the exponent 1.5733 − 0.006 = 1.5673.
        coeff_D1 = 1.5733
        coeff_D2 = -0.0006
        ' The water pressure-drop pairs fall into three sets: 11089 and 1.929 for models 5 and 7,
        ' 17954 and 1.958 for models 10 and 15, and 4510.6 and 1.8729 for models 22 to 57.
        Select Case indice
            Case 5
                ' Np_evap is halved in the water pressure-drop formula, so the flow is shared over
                ' 8 channels here.
                Np_evap = 16
                ' The surface enters Ks_disponibile_W_K as a plain factor, so doubling it doubles
                ' the available Ks.
                Superficie_di_scambio_media_H2O_Freon_m2 = 0.308
                ' coeff_A, coeff_B, the surface and Fattore_sperimentale give the available Ks as
                ' F · A · Q^B · S.
                coeff_A = 692.2
                ' coeff_B is the exponent on compressor capacity in kW. For model 5, going from 1
                ' to 4 kW raises the available Ks by 4^0.5331 ≈ 2.09 times.
                coeff_B = 0.5331
                Fattore_sperimentale = 0.98
                ' coeff_B1, coeff_B2 and Fattore_sperimentale2 give the water pressure drop as F2
                ' · B1 · q^B2.
                coeff_B1 = 11089
                ' coeff_B2 is the exponent on flow per channel in l/s. With 1.929, doubling the
                ' flow multiplies the water pressure drop by 2^1.929 ≈ 3.81.
                coeff_B2 = 1.929
                Fattore_sperimentale2 = 1.04
            Case 7
                ' Twenty channels give ten flow paths in the water pressure-drop formula, against
                ' eight for model 5.
                Np_evap = 20
                Superficie_di_scambio_media_H2O_Freon_m2 = 0.396
                coeff_A = 607.4
                coeff_B = 0.5332
                ' Example: the Ks multiplier for model 7 is 1.273 × 607.4 × 0.396 = 306, so at 1
                ' kW of capacity the available Ks is 306 W/K.
                Fattore_sperimentale = 1.273
                coeff_B1 = 11089
                coeff_B2 = 1.929
                Fattore_sperimentale2 = 1.08
            Case 10
                ' Model 10 has twelve flow paths, a larger 0.748 m2 exchanger and a flatter
                ' capacity exponent of 0.3375.
                Np_evap = 24
                Superficie_di_scambio_media_H2O_Freon_m2 = 0.748
                coeff_A = 964.76
                coeff_B = 0.3375
                Fattore_sperimentale = 0.76
                coeff_B1 = 17954
                coeff_B2 = 1.958
                Fattore_sperimentale2 = 1.11
            ' Same geometry and coefficients as model 10. Only the two Fattore values differ.
            Case 15
                Np_evap = 24
                Superficie_di_scambio_media_H2O_Freon_m2 = 0.748
                coeff_A = 964.76
                coeff_B = 0.3375
                ' With every other constant equal, this factor makes model 15's available Ks 1.6 /
                ' 0.76 ≈ 2.1 times that of model 10 at the same capacity.
                Fattore_sperimentale = 1.6
                coeff_B1 = 17954
                coeff_B2 = 1.958
                Fattore_sperimentale2 = 1.09
            Case 22
                ' Example at 3 m3/h: 3 / 11 × 1000 / 3600 = 0.0758 l/s per path. Then 1.08 ×
                ' 4510.6 × 0.0758^1.8729 ≈ 38.8 kPa, and ×Corr_DP 0.6985 ≈ 27.1 kPa.
                Np_evap = 22
                Superficie_di_scambio_media_H2O_Freon_m2 = 1.22
                coeff_A = 851.4
                coeff_B = 0.2905
                Fattore_sperimentale = 1.07
                coeff_B1 = 4510.6
                coeff_B2 = 1.8729
                Fattore_sperimentale2 = 1.08
            Case 29
                Np_evap = 28
                Superficie_di_scambio_media_H2O_Freon_m2 = 1.56
                coeff_A = 785.47
                coeff_B = 0.2924
                Fattore_sperimentale = 1.08
                coeff_B1 = 4510.6
                coeff_B2 = 1.8729
                Fattore_sperimentale2 = 1.069
            Case 39
                Np_evap = 40
                Superficie_di_scambio_media_H2O_Freon_m2 = 2.28
                coeff_A = 699.16
                coeff_B = 0.2953
                Fattore_sperimentale = 1.167
                coeff_B1 = 4510.6
                coeff_B2 = 1.8729
                Fattore_sperimentale2 = 1.113
            Case 46
                Np_evap = 44
                Superficie_di_scambio_media_H2O_Freon_m2 = 2.52
                coeff_A = 679.26
                coeff_B = 0.2948
                Fattore_sperimentale = 0.882
                coeff_B1 = 4510.6
                coeff_B2 = 1.8729
                Fattore_sperimentale2 = 1.024
            Case 57
                ' Model 57 has 26 flow paths and the largest surface, 3 m2. Example at 20 kW:
                ' 0.979 × 618.73 × 20^0.3053 × 3 ≈ 4535 W/K available Ks.
                Np_evap = 52
                Superficie_di_scambio_media_H2O_Freon_m2 = 3
                coeff_A = 618.73
                coeff_B = 0.3053
                Fattore_sperimentale = 0.979
                coeff_B1 = 4510.6
                coeff_B2 = 1.8729
                Fattore_sperimentale2 = 1.094
        End Select

    End Sub

    ''' <summary>
    ''' Loads the compressor, condenser and correction data for model indice. It then adjusts the
    ''' factors for sub-zero outlet water, forms BETA_cal_h_x_K, and fills in the physical data via
    ''' Caratteristiche_HLS.
    ''' </summary>
    Public Sub MODELLI_HLS(ByVal indice)

        ' Stored first because the call to Caratteristiche_HLS at the end reads the index back
        ' from MYCHILLER.
        MYCHILLER.indice = indice
        ' beta is local, and its BetaCond value is used only once, in the BETA_cal_h_x_K product
        ' after the Select.
        Dim beta As Double

        ' Models 5 to 57 set one compressor and one circuit, and models 76, 90 and 116 set two of
        ' each. There is no Case Else, so any other indice leaves every per-model value as it was.
        Select Case indice
            Case 5
                ' Compressore is passed as the first argument to ComprPResa and ComprPAss in
                ' Aggiornamento_Calcolo_HLS, so this text selects the compressor data used there.
                Compressore = "EMBRACO 7231"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 0.89
                ' Multiplies the compressor capacity curve in Aggiornamento_Calcolo_HLS.
                CorrResa_OK_DBDT = 1.885
                Corr_Pass = 0.93
                MAGG = 1.0019646365422397
                Numero_Condensatori = 1
                Capacity_teorica = 246
                Fattore_sperimentale0 = 0.838
                ' Example: 246 × 0.838 = 206.148. This per-condenser figure, times
                ' Numero_Condensatori, sets the required condenser heat.
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                ' The argument differs per model. The result reaches the rest of the program only
                ' through BETA_cal_h_x_K.
                beta = BetaCond(2, False)
                ' At 1 this factor is untouched by the sub-zero shift after the Select, since (1 −
                ' 1) · T / 10 is 0.
                Coeff_Beta_Teorico = 1
                ' With the other factors at 1, BETA_cal_h_x_K for model 5 is 0.385 × beta, and
                ' Aggiornamento_Calcolo_HLS cuts the water pressure drop to 38.5 % of its curve
                ' value.
                Corr_DP = 0.385
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 52
                ' All three Ksdisp factors are 1 for every listed model, so the sub-zero shift
                ' leaves them at 1.
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                ' The Prevalenza fields hold text, and nothing in this module converts them to
                ' numbers.
                Prevalenza_P30 = "36/06"
                Prevalenza_P50 = "56/12"
            Case 7
                Compressore = "EMBRACO J7240GP"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 0.98
                CorrResa_OK_DBDT = 1.716
                Corr_Pass = 1.08
                MAGG = 1.0057471264367817
                Numero_Condensatori = 1
                Capacity_teorica = 328
                Fattore_sperimentale0 = 0.777
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                beta = BetaCond(3, False)
                Coeff_Beta_Teorico = 1
                Corr_DP = 0.525
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 52
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Prevalenza_P30 = "31/06"
                Prevalenza_P50 = "50/12"
            Case 10
                Compressore = "MANEUROP MTZ28 JE3VE /R407C"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 1.04
                ' Example: if ComprPResa gives 8 kW for one compressor, model 10 gets 1 × 1.313 ×
                ' 8 = 10.5 kW of capacity.
                CorrResa_OK_DBDT = 1.313
                Corr_Pass = 1.01
                MAGG = 0.9844559585492227
                Numero_Condensatori = 1
                Capacity_teorica = 641
                Fattore_sperimentale0 = 0.738
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                beta = BetaCond(4, False)
                Coeff_Beta_Teorico = 1

                Corr_DP = 0.714
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 50
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Prevalenza_P30 = "31/21"
                Prevalenza_P50 = "52/32"
            Case 15
                Compressore = "MTZ44"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 1
                CorrResa_OK_DBDT = 1.187
                Corr_Pass = 0.95
                MAGG = 0.9923664122137404
                Numero_Condensatori = 1
                Capacity_teorica = 888
                Fattore_sperimentale0 = 0.784
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                beta = BetaCond(6, False)
                Coeff_Beta_Teorico = 1

                Corr_DP = 0.674
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 50
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Prevalenza_P30 = "30/21"
                Prevalenza_P50 = "50/32"
            Case 22
                Compressore = "ZR72KC"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 1.02
                CorrResa_OK_DBDT = 1.165
                Corr_Pass = 1.19
                MAGG = 1.0018382352941175
                ' From model 22 on, two condensers are counted. Example: 940 × 0.633 = 595.02 per
                ' condenser, so at a 10 K dew-to-air difference the required condenser heat is
                ' 595.02 × 2 × 10 / 1000 = 11.9 kW.
                Numero_Condensatori = 2
                Capacity_teorica = 940
                Fattore_sperimentale0 = 0.633
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                beta = BetaCond(8, False)
                Coeff_Beta_Teorico = 1

                Corr_DP = 0.6985
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 53
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Prevalenza_P30 = "29/17"
                Prevalenza_P50 = "56/38"
            Case 29
                Compressore = "ZR90KC"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 1.03
                CorrResa_OK_DBDT = 1.2888
                Corr_Pass = 0.916
                MAGG = 0.9971611071682045
                Numero_Condensatori = 2
                ' Model 29 has the same Capacity_teorica as model 22, but its larger factor gives
                ' 940 × 0.67 = 629.8 per condenser.
                Capacity_teorica = 940
                Fattore_sperimentale0 = 0.67
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                beta = BetaCond(9, False)
                Coeff_Beta_Teorico = 1

                Corr_DP = 0.615
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 53
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Prevalenza_P30 = "28/17"
                Prevalenza_P50 = "55/38"
            Case 39
                Compressore = "ZR12M3"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 1.03
                CorrResa_OK_DBDT = 1.1159
                Corr_Pass = 0.945
                MAGG = 1.0028878970858492
                Numero_Condensatori = 2
                Capacity_teorica = 1073
                Fattore_sperimentale0 = 0.907
                ' Example: 1073 × 0.907 = 973.2 per condenser for model 39.
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                beta = BetaCond(10, False)
                Coeff_Beta_Teorico = 1

                Corr_DP = 0.717
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 52
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Prevalenza_P30 = "28/22"
                Prevalenza_P50 = "49/37"
            Case 46
                Compressore = "ZR16M3"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 1.01
                CorrResa_OK_DBDT = 1.283
                Corr_Pass = 0.931
                MAGG = 0.992534036012297
                Numero_Condensatori = 2
                Capacity_teorica = 1110
                Fattore_sperimentale0 = 0.919
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                beta = BetaCond(11, False)
                ' Model 46 is the only one of models 5 to 57 with Coeff_Beta_Teorico other than 1.
                ' BETA_cal_h_x_K becomes beta × 0.558 × 1.005 when the other factors are 1, and at
                ' −5 °C outlet the shift brings 1.005 down to 1.0025.
                Coeff_Beta_Teorico = 1.005

                Corr_DP = 0.558
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 52
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Prevalenza_P30 = "28/22"
                Prevalenza_P50 = "47/37"
            Case 57
                Compressore = "ZR19M3"
                With MYCHILLER
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1
                End With
                Corr_Presa = 0.99
                CorrResa_OK_DBDT = 1.243
                Corr_Pass = 0.975
                MAGG = 0.9964664310954063
                Numero_Condensatori = 2
                Capacity_teorica = 1604
                Fattore_sperimentale0 = 0.878
                ' Example: 1604 × 0.878 = 1408.3 per condenser, the largest of models 5 to 57.
                Capacity_effettiva = Capacity_teorica * Fattore_sperimentale0
                beta = BetaCond(12, False)
                Coeff_Beta_Teorico = 1

                Corr_DP = 0.646
                Corr_DP_Prove = 1
                C_alfa_R407C = 0.8
                Fatt_Corr_Evaporatore = 1
                MYCHILLER.LivelloPressioneAcustica = 56
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Prevalenza_P30 = "28/22"
                Prevalenza_P50 = "46/37"
            ' Two compressors and two circuits. These cases do not assign Capacity_teorica,
            ' Capacity_effettiva, Numero_Condensatori or Fattore_sperimentale0, so
            ' Aggiornamento_Calcolo_HLS reads whatever those last held.
            Case 76
                Compressore = "ZR12M3"
                With MYCHILLER
                    ' Two compressors double both the capacity and the absorbed power that
                    ' Aggiornamento_Calcolo_HLS computes for the same saturation temperatures.
                    .NumeroCompressori = 2
                    .NumeroCircuiti = 2
                End With
                ' AIR = 1 selects the first pair of corrections, and any other value selects the
                ' second.
                If AIR = 1 Then
                    Corr_Presa = 1.1545
                    Corr_Pass = 0.923
                    MAGG = 1
                Else
                    Corr_Presa = 1.05385
                    Corr_Pass = 1.087
                    MAGG = 1
                End If
                beta = BetaCond(13, False)
                Coeff_Beta_Teorico = 0.75
                ' A Corr_DP of 1 leaves both the water pressure drop and BETA_cal_h_x_K unscaled
                ' for these three models.
                Corr_DP = 1
                Corr_DP_Prove = 1
                ' This sets the factor to 1, and the CENTRIFUGAL test after the Select can only
                ' set it to 1 again, so for models 76, 90 and 116 it is always 1.
                Beta_Correttivo_Cenrifughi = 1
                Geometria = "Circuiti"
                Lunghezza_pacco_m = 0.85
                Diametro_tubi_m = 0.01011
                ' 20 ranks of 14 tubes make 280 tubes with a 0.01011 m bore and a 0.85 m length.
                N_ranghi = 20
                N_tubi_per_rango = 14
                ' One refrigerant circuit per rank.
                Num_circuiti_refrig = N_ranghi
                MYCHILLER.LivelloPressioneAcustica = 58
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Corr_Perdite = 1
                Prevalenza_P30 = "26/22"
                Prevalenza_NoPump = "NO PUMP"
                Prevalenza_P15 = "15/8"
                Prevalenza_P50 = "46/24"
                PREV_CENTRIFUGHI_NOMINALE_PASCAL = 100
                ' WaterCond is called for its effect, and no value is taken from it here. Models
                ' 90 and 116 pass a different name.
                WaterCond("ONDA CR 66")
                NCond = 2
                Corr_WH2O = 1
                Corr_DPAC = 0.55
            Case 90
                Compressore = "ZR16M3"
                With MYCHILLER
                    .NumeroCompressori = 2
                    .NumeroCircuiti = 2
                End With
                If AIR = 1 Then
                    Corr_Presa = 1.14
                    Corr_Pass = 0.9485
                    MAGG = 1
                Else
                    Corr_Presa = 1.0573
                    Corr_Pass = 1.0735
                    MAGG = 1
                End If
                beta = BetaCond(14, False)
                Coeff_Beta_Teorico = 0.78
                Corr_DP = 1
                Corr_DP_Prove = 1
                Beta_Correttivo_Cenrifughi = 1
                Geometria = "Circuiti"
                Lunghezza_pacco_m = 0.8
                Diametro_tubi_m = 0.01011
                ' 24 ranks of 14 tubes make 336 tubes and 24 refrigerant circuits.
                N_ranghi = 24
                N_tubi_per_rango = 14
                Num_circuiti_refrig = N_ranghi
                MYCHILLER.LivelloPressioneAcustica = 58
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Corr_Perdite = 1
                Prevalenza_P30 = "28/16"
                Prevalenza_NoPump = "NO PUMP"
                Prevalenza_P15 = "15/8"
                Prevalenza_P50 = "45/24"
                PREV_CENTRIFUGHI_NOMINALE_PASCAL = 100
                WaterCond("ONDA CR 90")
                NCond = 2
                Corr_WH2O = 1
                Corr_DPAC = 0.6
            Case 116
                Compressore = "ZR19M3"
                With MYCHILLER
                    .NumeroCompressori = 2
                    .NumeroCircuiti = 2
                End With
                If AIR = 1 Then
                    Corr_Presa = 1.1835
                    Corr_Pass = 0.9457
                    MAGG = 1
                Else
                    Corr_Presa = 1.058
                    Corr_Pass = 1.136
                    MAGG = 1
                End If
                beta = BetaCond(15, False)
                Coeff_Beta_Teorico = 0.81
                Corr_DP = 1
                Corr_DP_Prove = 1
                Beta_Correttivo_Cenrifughi = 1
                Geometria = "Circuiti"
                Lunghezza_pacco_m = 1.05
                Diametro_tubi_m = 0.01011
                ' 28 ranks give 392 tubes and 28 refrigerant circuits, the most of the three
                ' two-compressor models.
                N_ranghi = 28
                N_tubi_per_rango = 14
                Num_circuiti_refrig = N_ranghi
                MYCHILLER.LivelloPressioneAcustica = 58
                Corr_Ksdisp = 1
                Corr_Ksdisp_Prove = 1
                Corr_Ksdisp_Dichiarato = 1
                Corr_Perdite = 1
                Prevalenza_P30 = "25/16"
                Prevalenza_NoPump = "NO PUMP"
                Prevalenza_P15 = "13/6"
                Prevalenza_P50 = "54/36"
                PREV_CENTRIFUGHI_NOMINALE_PASCAL = 100
                WaterCond("ONDA CR 90")
                NCond = 2
                Corr_WH2O = 1
                Corr_DPAC = 0.6
        End Select

        ' Below 0 °C outlet water, each correction factor is moved by (f − 1) · T / 10. Example:
        ' Coeff_Beta_Teorico 0.75 at −5 °C gives 0.75 + (−0.25)(−0.5) = 0.875. At −10 °C the
        ' factor reaches exactly 1, and factors already at 1 stay at 1. This must run after the
        ' Select, which re-assigns all four factors for every listed model, so the shift does not
        ' compound across calls.
        If Temp_usc_acqua_evap_C < 0 Then
            ' For every listed model, Corr_DP_Prove and both Ksdisp factors are 1, so in practice
            ' only Coeff_Beta_Teorico moves in this block.
            Corr_DP_Prove = Corr_DP_Prove + ((Corr_DP_Prove - 1) * Temp_usc_acqua_evap_C / 10)
            ' Below −10 °C the shift goes past 1 rather than stopping there: 0.75 at −20 °C
            ' becomes 0.75 + (−0.25)(−2) = 1.25.
            Coeff_Beta_Teorico = Coeff_Beta_Teorico + ((Coeff_Beta_Teorico - 1) * Temp_usc_acqua_evap_C / 10)
            Corr_Ksdisp_Prove = Corr_Ksdisp_Prove + ((Corr_Ksdisp_Prove - 1) * Temp_usc_acqua_evap_C / 10)
            Corr_Ksdisp_Dichiarato = Corr_Ksdisp_Dichiarato + ((Corr_Ksdisp_Dichiarato - 1) * Temp_usc_acqua_evap_C / 10)
        End If

        ' Only models 76, 90 and 116 assign Beta_Correttivo_Cenrifughi. For the other models, when
        ' CENTRIFUGAL is not 0, it carries whatever value it was last given.
        If CENTRIFUGAL = 0 Then Beta_Correttivo_Cenrifughi = 1

        ' Example for model 76: 0.75 · beta when all other factors are 1, or 0.875 · beta at −5 °C
        ' outlet. If indice matches no case, beta keeps its Double default of 0, so this product
        ' is 0.
        BETA_cal_h_x_K = beta * Corr_DP * Corr_DP_Prove * Coeff_Beta_Teorico * Beta_Correttivo_Cenrifughi


        ' Freq is only set when HERTZ50 = 1. Otherwise it keeps its current value.
        If HERTZ50 = 1 Then Freq = "50Hz"
        ' Must stay last, since it reads MYCHILLER.indice set at the top.
        Caratteristiche_HLS(MYCHILLER.indice)


    End Sub

    ''' <summary>
    ''' Computes capacity, absorbed power, condenser heat, the evaporator Ks, the log-mean
    ''' difference and the two pressure drops from the shared pressures, water temperatures and
    ''' model constants, and ends with three check ratios. It takes no arguments and returns
    ''' nothing: every input and result is a shared variable, so CalcolaCostanti_HLS, MODELLI_HLS
    ''' and the pressure setup must already have run for the current model.
    ''' </summary>
    Public Sub Aggiornamento_Calcolo_HLS()

        ' Any exception from a call below skips only that statement, and its target keeps the
        ' value it had before. A degenerate temperature pair does not stop the sub: floating-point
        ' results such as NaN simply flow into the later ratios.
        On Error Resume Next
        ' Only NumeroCompressori is read through this local.
        Dim MacchinaHYDR As CHILLER = MYCHILLER

        ' Flow in l/h is the input here, and both other units are derived from it. Example: 700
        ' l/h gives 0.7 m3/h and 0.000194 m3/s.
        Portata_acqua_m3_h = Portata_acqua_l_h / 1000
        ' 3,600,000 is 1000 l per m3 times 3600 s per hour.
        Portata_acqua_m3_s = Portata_acqua_l_h / 3600000
        ' R407C has different dew and bubble temperatures at one pressure. The compressor curves
        ' are read at their mean, while the evaporator and condenser checks use the dew values.
        Temp_Dew_aspiraz_compress_C = DEWPR407C(Pressione_aspiraz_compress_bara)
        Temp_Bubble_aspiraz_compress_C = BUBBLER407C(Pressione_aspiraz_compress_bara)
        ' Example: a 5 °C dew point and a 0 °C bubble point give a 2.5 °C mean.
        Temp_Media_Aspiraz_tra_Dew_e_Bubble_C = (Temp_Dew_aspiraz_compress_C + Temp_Bubble_aspiraz_compress_C) / 2

        Temp_Dew_mandata_compress_C = DEWPR407C(Pressione_mand_compress_bara)
        Temp_Bubble_mandata_compress_C = BUBBLER407C(Pressione_mand_compress_bara)
        ' The same averaging is applied at discharge, and both means go to ComprPResa and
        ' ComprPAss.
        Temp_Media_Mandata_tra_Dew_e_Bubble_C = (Temp_Dew_mandata_compress_C + Temp_Bubble_mandata_compress_C) / 2
        ' NumeroCompressori multiplies both capacity and absorbed power. CorrResa_OK_DBDT scales
        ' capacity only.
        Resa_frig_compress_kW = MacchinaHYDR.NumeroCompressori * CorrResa_OK_DBDT * (ComprPResa(Compressore, Temp_Media_Aspiraz_tra_Dew_e_Bubble_C, Temp_Media_Mandata_tra_Dew_e_Bubble_C))
        ' Example: a compressor whose curve gives 3 kW of absorbed power counts as 6 kW when
        ' NumeroCompressori is 2.
        Pot_ass_compress_kW = MacchinaHYDR.NumeroCompressori * ComprPAss(Compressore, Temp_Media_Aspiraz_tra_Dew_e_Bubble_C, Temp_Media_Mandata_tra_Dew_e_Bubble_C)
        ' Condenser heat is the evaporator capacity plus the Ft fraction of absorbed power.
        ' Example: 10 kW + 3 kW × 0.9 = 12.7 kW.
        QCondCalc = Resa_frig_compress_kW + Pot_ass_compress_kW * Ft
        ' Capacity_effettiva per condenser, times the count and the dew-to-air difference, divided
        ' by 1000 into kW like QCondCalc. Example for model 5: 206.148 × 1 × (45 − 35) / 1000 =
        ' 2.06 kW.
        Dim Q_cond_Necessaria_kW As Double = Capacity_effettiva * Numero_Condensatori * (Temp_Dew_mandata_compress_C - Temp_aria_raffreddamento_C) / 1000
        ' MTDcalc uses the discharge mean rather than the dew value used for the required
        ' condenser heat, and none of the three ratios below reads it. Example: a 44 °C mean and
        ' 35 °C air give 9 K.
        MTDcalc = Temp_Media_Mandata_tra_Dew_e_Bubble_C - Temp_aria_raffreddamento_C
        ' Dividing by 0.86 turns m3/h · K of water into kW (1 kW = 860 kcal/h). Example: 0.7 m3/h
        ' × 5 K / 0.86 = 4.07 kW. With a zero temperature drop this is 0, and the required Ks and
        ' PResaNeces_PResaDisp then become 0 and Infinity.
        Resa_frig_Necessaria_kW = Portata_acqua_m3_h * (Temp_ingr_acqua_evap_C - Temp_usc_acqua_evap_C) / 0.86
        ' Example for model 5 at 2 kW: 0.98 × 692.2 × 2^0.5331 × 0.308 ≈ 302 W/K.
        Ks_disponibile_W_K = Fattore_sperimentale * coeff_A * (Resa_frig_compress_kW ^ coeff_B) * Superficie_di_scambio_media_H2O_Freon_m2
        ' Log-mean temperature difference, with the suction dew temperature as the refrigerant
        ' side. Example: water 12 → 7 °C, dew 2 °C gives (10 − 5) / ln(10 / 5) = 7.21 K. Double
        ' division and Math.Log do not throw, so an outlet water temperature at or below the dew
        ' temperature yields NaN or Infinity rather than an error.
        DTML_C = ((Temp_ingr_acqua_evap_C - Temp_Dew_aspiraz_compress_C) - (Temp_usc_acqua_evap_C - Temp_Dew_aspiraz_compress_C)) / Math.Log((Temp_ingr_acqua_evap_C - Temp_Dew_aspiraz_compress_C) / (Temp_usc_acqua_evap_C - Temp_Dew_aspiraz_compress_C))
        ' Example: 4.07 kW × 1000 / 7.21 K = 564 W/K.
        Ks_necessario_W_K = Resa_frig_Necessaria_kW * 1000 / DTML_C
        ' Both the coefficient and the exponent drift with discharge pressure. Example: at 18 bara
        ' and 5 kW, (2.967 − 0.896) × 5^1.5625 ≈ 2.07 × 12.36 ≈ 25.6 kPa.
        DP_Refrigerante_kPa = (coeff_C1 + coeff_C2 * Pressione_mand_compress_bara) * (Resa_frig_compress_kW ^ (coeff_D1 + coeff_D2 * Pressione_mand_compress_bara))
        ' Flow is split over half of Np_evap channels and converted to l/s before the power law.
        ' Example for model 5 at 0.7 m3/h: 0.7 / 8 × 1000 / 3600 = 0.0243 l/s. Then 1.04 × 11089 ×
        ' 0.0243^1.929 ≈ 8.9 kPa, and ×Corr_DP 0.385 ≈ 3.4 kPa.
        DP_H2O_kPa = Fattore_sperimentale2 * coeff_B1 * ((((Portata_acqua_m3_h / (Np_evap / 2)) * 1000 / 3600) ^ coeff_B2))
        ' Corr_DP scales both the water pressure drop here and BETA_cal_h_x_K in MODELLI_HLS.
        DP_H2O_kPa = DP_H2O_kPa * Corr_DP
        ' All three are plain ratios. Ks needed over Ks available is above 1 when the exchanger is
        ' short. Condenser need over the computed condenser heat follows the same rule. The last
        ' is compressor capacity over required capacity, which is above 1 when the compressor
        ' exceeds demand.
        Ksneces_KSdisp = Ks_necessario_W_K / Ks_disponibile_W_K
        ' Example with the figures above: the Ks ratio is 564 / 302 = 1.87, and this one is 2.06 /
        ' 12.7 = 0.16.
        MTD_MTDcalc = Q_cond_Necessaria_kW / QCondCalc
        ' Example: 2 kW of compressor capacity against the 4.07 kW required gives 0.49.
        PResaNeces_PResaDisp = Resa_frig_compress_kW / Resa_frig_Necessaria_kW

    End Sub


    ''' <summary>
    ''' Fills in supply, dimensions, weight, fans, connections, tank and protection class for the
    ''' model. "IT" gives mm and kg, and "UK" gives inches and lb. Any other Units value leaves the
    ''' dimensions and weight unchanged.
    ''' </summary>
    Public Sub Caratteristiche_HLS(ByVal IndiceModello)
        ' Every assignment lands on MYCHILLER, the same object MODELLI_HLS fills. There is no Case
        ' Else, so an unlisted index changes nothing.
        With MYCHILLER
            Select Case IndiceModello
                Case 5
                    ' Supply reads as volts/phases/hertz. Models 5 and 7 are single-phase at 230
                    ' V, and the others are three-phase.
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "230/1/50" Else .AlimentazioneElettrica = "230/1/60"
                    If Units = "IT" Then
                        ' The IT branch stores millimetres and kilograms.
                        .Larghezza = 750
                        .Altezza = 800
                        .Profondità = 530
                        .Peso = 90
                    ElseIf Units = "UK" Then
                        ' Metric values converted: 750 mm / 25.4 = 29.53 in, and 90 kg × 2.2046 =
                        ' 198.4 lb.
                        .Larghezza = 29.53
                        .Altezza = 31.49
                        .Profondità = 20.86
                        .Peso = 198.4
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 3/4'' "
                    ' The tank capacity is the same number in both unit systems.
                    .CapacitàSerbatoio = 30
                    .ClasseProtezioneElettrica = "IP33"
                Case 7
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "230/1/50" Else .AlimentazioneElettrica = "230/1/60"
                    If Units = "IT" Then
                        .Larghezza = 750
                        .Altezza = 800
                        .Profondità = 530
                        ' 110 kg × 2.2046 = 242.5 lb, the figure in the UK branch below.
                        .Peso = 110
                    ElseIf Units = "UK" Then
                        .Larghezza = 29.53
                        .Altezza = 31.49
                        .Profondità = 20.86
                        .Peso = 242.5
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 3/4'' "
                    .CapacitàSerbatoio = 30
                    .ClasseProtezioneElettrica = "IP33"
                Case 10
                    ' The three-phase models change voltage with frequency: 400 V at 50 Hz and 460
                    ' V at 60 Hz.
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        .Larghezza = 550
                        .Altezza = 1478
                        .Profondità = 980
                        .Peso = 146
                    ElseIf Units = "UK" Then
                        .Larghezza = 21.65
                        .Altezza = 58.19
                        .Profondità = 38.58
                        .Peso = 321.9
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 3/4'' "
                    ' Tank capacity steps with model size: 30 for models 5 and 7, 50 for 10 and
                    ' 15, 100 for 22 to 46, 200 for 57, and 300 for 76 to 116.
                    .CapacitàSerbatoio = 50
                    ' The protection class also steps: IP33 for models 5 and 7, IP44 for 10 and
                    ' 15, and IP54 from model 22 on.
                    .ClasseProtezioneElettrica = "IP44"
                Case 15
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        ' The order of the assignments inside the block has no effect, since each
                        ' one sets a separate field.
                        .Profondità = 980

                        .Larghezza = 550
                        .Altezza = 1478

                        .Peso = 156
                    End If
                    ' Two separate Ifs act like ElseIf here, because Units can equal only one of
                    ' the two strings.
                    If Units = "UK" Then
                        .Profondità = 38.58
                        .Larghezza = 21.65
                        .Altezza = 58.19
                        .Peso = 343.9
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 3/4'' "
                    .CapacitàSerbatoio = 50
                    .ClasseProtezioneElettrica = "IP44"
                Case 22
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        .Profondità = 1650
                        .Larghezza = 760
                        .Altezza = 1358
                        ' 259 kg × 2.2046 = 571 lb, the figure in the UK block below.
                        .Peso = 259
                    End If
                    If Units = "UK" Then
                        .Profondità = 64.96
                        .Larghezza = 29.92
                        .Altezza = 53.46
                        .Peso = 571
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' "
                    .ClasseProtezioneElettrica = "IP54"
                    .CapacitàSerbatoio = 100
                Case 29
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        .Profondità = 1650
                        .Larghezza = 760
                        .Altezza = 1358

                        .Peso = 321
                    End If
                    If Units = "UK" Then
                        .Profondità = 64.96
                        .Larghezza = 29.92
                        .Altezza = 53.46
                        .Peso = 707.7
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1''"
                    .CapacitàSerbatoio = 100
                    .ClasseProtezioneElettrica = "IP54"
                Case 39
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        .Profondità = 1650
                        .Larghezza = 760
                        .Altezza = 1358

                        .Peso = 355
                    End If
                    If Units = "UK" Then
                        .Profondità = 64.96
                        .Larghezza = 29.9
                        .Altezza = 53.46

                        .Peso = 782
                    End If
                    ' The fan count rises to two at model 39 and to three from model 57 on.
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 1'' 1/4 "
                    .CapacitàSerbatoio = 100
                    .ClasseProtezioneElettrica = "IP54"
                Case 46
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        .Profondità = 1650
                        .Larghezza = 760
                        .Altezza = 1358

                        .Peso = 375
                    End If
                    If Units = "UK" Then
                        .Profondità = 64.96
                        .Larghezza = 29.9
                        .Altezza = 53.46

                        .Peso = 826.7
                    End If
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 1'' 1/4 "
                    .CapacitàSerbatoio = 100
                    .ClasseProtezioneElettrica = "IP54"
                Case 57
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        ' Model 57 shares the 2200 mm depth of models 76 to 116 but keeps the 760
                        ' mm width and 1358 mm height of models 22 to 46.
                        .Profondità = 2200
                        .Larghezza = 760
                        .Altezza = 1358

                        .Peso = 500
                    End If
                    If Units = "UK" Then
                        .Profondità = 86.6
                        .Larghezza = 29.92
                        .Altezza = 53.46

                        .Peso = 1102
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = 200
                    .ClasseProtezioneElettrica = "IP54"
                Case 76
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        .Profondità = 2200
                        .Larghezza = 898
                        .Altezza = 1954

                        ' 800 kg × 2.2046 = 1763.7 lb, the UK figure below.
                        .Peso = 800
                    End If
                    If Units = "UK" Then
                        .Profondità = 86.6
                        .Larghezza = 35.35
                        .Altezza = 76.93

                        .Peso = 1763.7
                    End If
                    .NumeroDiVentilatori = 3
                    ' Models 76, 90 and 116 share the 2'' water connection, the 300 tank and the
                    ' IP54 class. Only their weights differ in this table.
                    .AttacchiAcqua = " 2'' "
                    .CapacitàSerbatoio = 300
                    .ClasseProtezioneElettrica = "IP54"
                Case 90
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        .Profondità = 2200
                        .Larghezza = 898
                        .Altezza = 1954

                        .Peso = 900
                    End If
                    If Units = "UK" Then
                        .Profondità = 86.6
                        .Larghezza = 35.35
                        .Altezza = 76.93

                        .Peso = 1984.2
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 2'' "
                    .CapacitàSerbatoio = 300
                    .ClasseProtezioneElettrica = "IP54"
                Case 116
                    If HERTZ50 = 1 Then .AlimentazioneElettrica = "400/3/50" Else .AlimentazioneElettrica = "460/3/60"
                    If Units = "IT" Then
                        .Profondità = 2200
                        .Larghezza = 898
                        .Altezza = 1954

                        ' 1000 kg × 2.2046 = 2204.6 lb, the UK figure below and the heaviest unit
                        ' in this table.
                        .Peso = 1000
                    End If
                    If Units = "UK" Then
                        .Profondità = 86.6
                        .Larghezza = 35.35
                        .Altezza = 76.93

                        .Peso = 2204.6
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 2'' "
                    .CapacitàSerbatoio = 300
                    .ClasseProtezioneElettrica = "IP54"
            End Select
        End With


    End Sub

End Module
