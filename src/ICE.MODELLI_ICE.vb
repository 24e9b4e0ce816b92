' Fills the shared chiller record MYCHILLER, and a set of module-level correction factors,
' exchanger geometry values and pump head strings, for the one model size chosen by indice. Each
' Select Case branch writes one size's values. Sizes 29, 39, 46 and 57 choose between two
' compressor and evaporator sets from F_60hz, icep60, AIR and CENTRIFUGAL. After the branch, a
' common tail shifts some factors when TOUTC is negative, multiplies five factors into
' BETA_cal_h_x_K, passes the index to CaratteristicheICE or Caratteristiche_HLS by .Gamma, copies
' the head string for the chosen pump and sets the design pressure. Results go into shared
' variables and there is no return value, so anything a branch does not assign keeps what an
' earlier call left there.
Imports System, System.Data, System.Math
Imports System.Text, System.Data.SqlClient
Partial Module ICE

    ''' <summary>
    ''' indice and F_60hz are declared without types, so they are Object. indice is matched against
    ''' the Case labels 3 to 360. F_60hz defaults to False and is read only in BetaCond calls and in
    ''' the branch test of sizes 29 to 57. The model name change, by contrast, depends on the
    ''' .Frequenza string.
    ''' </summary>
    Sub MODELLI_ICE(ByVal indice, Optional ByVal F_60hz = False)

        ' Stored before the Select so the record carries the index; the Caratteristiche call near
        ' the end reads it back from here.
        MYCHILLER.indice = indice
        ' A local Double, so it starts at 0 on every call. If indice matches no Case, it stays 0
        ' and BETA_cal_h_x_K comes out as 0.
        Dim BETA_cal As Double

        With MYCHILLER
            ' Labels are model sizes, not positions. An index that is not listed (4, for example)
            ' runs no branch and falls straight to the common tail with all shared values
            ' unchanged.
            Select Case indice

                Case 3
                    ' And evaluates both sides. The name is replaced only when .Frequenza is
                    ' exactly "60Hz" and SPECIAL is False; otherwise .Modello keeps its incoming
                    ' value. The same test appears in every case up to 230, but not in 29 to 57,
                    ' 310 or 360.
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW007"

                    Compressore = "EMBRACO 7213"
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1

                    'parametri che incidono sul calcolo
                    Corr_Presa = 1.083
                    Corr_Pass = 1.09
                    MAGG = 1
                    ' BETA_cal is one of the five factors multiplied after the Select. Here
                    ' Corr_DP_Prove is 1.2, so with TOUTC at 0 or above, BETA_cal_h_x_K = BETA_cal
                    ' × 1.2.
                    BETA_cal = BetaCond(1, F_60hz)
                    Coeff_Beta_Teorico = 1
                    Corr_DP = 1
                    Corr_DP_Prove = 1.2
                    Beta_Correttivo_Cenrifughi = 1


                    '   parametri che non incidono sul calcolo
                    '    DATI EVAPORATORE
                    Geometria = "Tubo in Tubo"
                    ' Tube-in-tube evaporator values, set only by sizes 3 to 10. Sizes 15 and up
                    ' write pack, rank and plate values instead and leave these as a previous call
                    ' set them.
                    Diametro_interno_tubo_acqua_m = 0.015
                    Diametro_esterno_tubi_freon_m = 0.00952
                    Diametro_interno_tubi_freon_m = 0.0089
                    Lunghezza_tubi_freon_m = 10
                    Numero_tubi_freon = 1
                    C_alfa_R407C = 0.8
                    Fatt_Corr_Evaporatore = 0.85

                    'Dati Generali

                    .LivelloPressioneAcustica = 52
                    ' Of the three Ksdisp factors, only the Dichiarato value differs among the
                    ' small sizes (1, 1.37, 1.37, 1.21). All three are shifted later when TOUTC <
                    ' 0; with TOUTC = -10, 1.37 becomes 1.37 + 0.37 × (-10)/10 = 1.
                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1


                    ' Head values are kept as text for all four pump choices. Only the one picked
                    ' by IndicePompaSelezionata at the end is copied into .PrevalenzaPompa; a "-"
                    ' is copied unchanged.
                    Prevalenza_P30 = "34/3"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "-"
                    Prevalenza_P50 = "-"

                    Beta_Correttivo_Cenrifughi = 1


                ' Same layout as size 3, with two refrigerant tubes instead of one and a different
                ' BetaCond position.
                Case 5

                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW013"

                    Compressore = "EMBRACO 7231"

                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1

                    'parametri che incidono sul calcolo
                    Corr_Presa = 1.18
                    Corr_Pass = 0.93
                    MAGG = 1
                    ' Each case passes its own first argument to BetaCond, together with the
                    ' frequency flag.
                    BETA_cal = BetaCond(2, F_60hz)
                    Coeff_Beta_Teorico = 1
                    Corr_DP = 1
                    ' Corr_DP_Prove below 1 is pulled toward 1 when TOUTC is negative: at TOUTC =
                    ' -8, 0.875 + (-0.125) × (-0.8) = 0.975.
                    Corr_DP_Prove = 0.875
                    Beta_Correttivo_Cenrifughi = 1


                    '   parametri che non incidono sul calcolo
                    '    DATI EVAPORATORE
                    Geometria = "Tubo in Tubo"
                    Diametro_interno_tubo_acqua_m = 0.022
                    Diametro_esterno_tubi_freon_m = 0.00952
                    Diametro_interno_tubi_freon_m = 0.0089
                    Lunghezza_tubi_freon_m = 11
                    Numero_tubi_freon = 2
                    C_alfa_R407C = 0.8
                    Fatt_Corr_Evaporatore = 0.9

                    'Dati Generali

                    .LivelloPressioneAcustica = 52
                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1.37


                    Prevalenza_P30 = "30/3"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "-"
                    Prevalenza_P50 = "-"


                ' Size 7 assigns Compressore only through the .Gamma tests below.
                Case 7
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW020"
                    ' Both tests give the same string. A .Gamma that is neither "ICE" nor "HLS"
                    ' leaves Compressore as it was before the call.
                    If .Gamma = "ICE" Then Compressore = "EMBRACO J7240GP"
                    If .Gamma = "HLS" Then Compressore = "EMBRACO J7240GP"
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1

                    'parametri che incidono sul calcolo
                    Corr_Presa = 1.096
                    Corr_Pass = 1.16
                    MAGG = 1
                    BETA_cal = BetaCond(3, F_60hz)
                    Coeff_Beta_Teorico = 1
                    Corr_DP = 1
                    Corr_DP_Prove = 0.875
                    Beta_Correttivo_Cenrifughi = 1


                    '   parametri che non incidono sul calcolo
                    '    DATI EVAPORATORE
                    Geometria = "Tubo in Tubo"
                    Diametro_interno_tubo_acqua_m = 0.025
                    Diametro_esterno_tubi_freon_m = 0.00952
                    Diametro_interno_tubi_freon_m = 0.0089
                    Lunghezza_tubi_freon_m = 11
                    Numero_tubi_freon = 3
                    C_alfa_R407C = 0.8
                    Fatt_Corr_Evaporatore = 0.9
                    'Dati Generali

                    .LivelloPressioneAcustica = 53
                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1.37


                    ' Unlike sizes 3 and 5, this size has a value for every pump choice, so
                    ' picking pump 1 or 3 gives a real head string.
                    Prevalenza_P30 = "36/8"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "22/3"
                    Prevalenza_P50 = "44/8"

                ' Size 10 differs from size 7 in its compressor, its correction values and a lower
                ' Corr_DP_Prove.
                Case 10

                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW025"
                    Compressore = "MANEUROP MTZ28 JE3VE /R407C"
                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1


                    'parametri che incidono sul calcolo
                    Corr_Presa = 1.118
                    Corr_Pass = 0.975
                    MAGG = 1
                    BETA_cal = BetaCond(4, F_60hz)
                    Coeff_Beta_Teorico = 1
                    Corr_DP = 1
                    ' At TOUTC = -10 this becomes 0.79 + (-0.21) × (-1) = 1.
                    Corr_DP_Prove = 0.79
                    Beta_Correttivo_Cenrifughi = 1


                    '   parametri che non incidono sul calcolo
                    '    DATI EVAPORATORE
                    Geometria = "Tubo in Tubo"
                    Diametro_interno_tubo_acqua_m = 0.025
                    Diametro_esterno_tubi_freon_m = 0.00952
                    Diametro_interno_tubi_freon_m = 0.0089
                    Lunghezza_tubi_freon_m = 11
                    Numero_tubi_freon = 3
                    C_alfa_R407C = 0.8
                    Fatt_Corr_Evaporatore = 0.8
                    'Dati Generali

                    .LivelloPressioneAcustica = 53
                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1.21

                    Prevalenza_P30 = "33/8"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "18/3"
                    Prevalenza_P50 = "40/8"

                ' First size with the "Circuiti" evaporator, described by pack length, tube
                ' diameter and rank counts.
                Case 15
                    ' parametri che incidono sul calcolo
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW040"
                    Compressore = "MTZ44"

                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1


                    Corr_Presa = 1.135
                    Corr_Pass = 0.98
                    MAGG = 1
                    BETA_cal = BetaCond(6, F_60hz)
                    ' With TOUTC at 0 or above, BETA_cal_h_x_K = BetaCond(6, F_60hz) × 0.8, since
                    ' the other factors here are 1.
                    Coeff_Beta_Teorico = 0.8
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE
                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 0.7
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 6
                    N_tubi_per_rango = 12
                    ' Copies N_ranghi, so it must come after the line that sets N_ranghi; here it
                    ' gives 6 circuits.
                    Num_circuiti_refrig = N_ranghi
                    'Dati Generali

                    .LivelloPressioneAcustica = 50
                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1


                    Prevalenza_P30 = "29/21"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "18/10"
                    Prevalenza_P50 = "50/34"

                ' Same structure as size 15, with 8 ranks and Coeff_Beta_Teorico 0.78.
                Case 22
                    ' parametri che incidono sul calcolo
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW060"
                    Compressore = "ZR72KC"

                    .NumeroCompressori = 1
                    .NumeroCircuiti = 1

                    Corr_Presa = 1.165
                    Corr_Pass = 1.147
                    MAGG = 1
                    BETA_cal = BetaCond(8, F_60hz)
                    Coeff_Beta_Teorico = 0.78
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE
                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 0.75
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 8
                    N_tubi_per_rango = 12
                    Num_circuiti_refrig = N_ranghi
                    'Dati Generali

                    .LivelloPressioneAcustica = 50
                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1

                    Prevalenza_P30 = "28/17"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "18/7"
                    Prevalenza_P50 = "51/38"

                Case 29
                    ' Or and And both evaluate every operand. The first set is used when F_60hz is
                    ' true and icep60 is False, or when AIR and CENTRIFUGAL are both 0. For
                    ' example, F_60hz False with AIR 1 goes to Else, while F_60hz False with AIR 0
                    ' and CENTRIFUGAL 0 takes this branch.
                    If (F_60hz And icep60 = False) Or (AIR = 0 And CENTRIFUGAL = 0) Then

                        Compressore = "ZR90KC"
                        .NumeroCompressori = 1
                        .NumeroCircuiti = 1

                        ' AIR = 1 can reach this branch only through the F_60hz/icep60 half of the
                        ' test above, because the other half needs AIR = 0.
                        If AIR = 1 Then
                            Corr_Presa = 1.234
                            Corr_Pass = 0.939
                            MAGG = 1
                        Else
                            Corr_Presa = 1.039
                            Corr_Pass = 1.134
                            MAGG = 1
                        End If

                        ' BETA_cal comes from BetaCond on this branch and is a fixed number on the
                        ' other, so F_60hz changes BETA_cal only here.
                        BETA_cal = BetaCond(9, F_60hz)
                        Coeff_Beta_Teorico = 0.8

                        'DATI EVAPORATORE
                        Geometria = "Circuiti"

                        Prevalenza_P30 = "27/17"
                        Prevalenza_NoPump = "NO PUMP"
                        Prevalenza_P15 = "17/10"
                        Prevalenza_P50 = "50/38"

                    Else
                        'DATI EVAPORATORE
                        Compressore = "HCP120400-3-50R407c"

                        .NumeroCompressori = 1
                        .NumeroCircuiti = 1

                        ' In this branch, AIR not being 1 means the test above failed while AIR
                        ' was not 1. That happens, for instance, with AIR 0 and CENTRIFUGAL
                        ' non-zero, and then all three factors are left at 1.
                        If AIR = 1 Then
                            Corr_Presa = 0.793
                            Corr_Pass = 0.88
                            MAGG = 1
                        Else
                            Corr_Presa = 1
                            Corr_Pass = 1
                            MAGG = 1
                        End If

                        ' A fixed value, so BetaCond is not called and F_60hz has no effect on
                        ' BETA_cal for this set.
                        BETA_cal = 2461
                        Coeff_Beta_Teorico = 1

                        Geometria = "Piastre"
                        ' Evaporatore is assigned only on this branch; the first branch leaves it
                        ' as an earlier call set it.
                        Evaporatore = "C5540R407cAcqua"

                        Prevalenza_P30 = "29/17,3"
                        Prevalenza_NoPump = "NO PUMP"
                        Prevalenza_P15 = "17/10"
                        Prevalenza_P50 = "52/44"

                    End If

                    ' These three lines run after End If, so they apply to both branches and
                    ' replace whatever either branch set.
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    ' Plate data, and the pack/rank data below it, are written whichever branch
                    ' ran; only Geometria tells the two sets apart.
                    Numero_piastre = 40
                    Coeff_flow1 = 4.74
                    Coeff_perd1 = 35

                    'DATI EVAPORATORE
                    Lunghezza_pacco_m = 0.85
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 10
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi


                    'Dati Generali

                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 51
                    Else
                        .LivelloPressioneAcustica = 50
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1


                    ' Set whatever the value of CENTRIFUGAL.
                    .PrevalenzaVentilatoreCentrifugo = 200




                    ' Sizes 29 and up call WaterCond with a fixed string and set NCond, Corr_WH2O
                    ' and Corr_DPAC. Sizes 3 to 22 do none of these, so for them those values
                    ' remain from earlier calls.
                    WaterCond("ONDA CT 52")
                    ' One condenser, matching the single circuit set above; the two-circuit sizes
                    ' from 76 on use 2.
                    NCond = 1

                    Corr_WH2O = 1
                    Corr_DPAC = 1


                ' Same two-branch structure as size 29, with more plates and a different fan
                ' value.
                Case 39
                    If (F_60hz And icep60 = False) Or (AIR = 0 And CENTRIFUGAL = 0) Then

                        Compressore = "ZR12M3"
                        .NumeroCompressori = 1
                        .NumeroCircuiti = 1

                        If AIR = 1 Then
                            Corr_Presa = 1.1653
                            Corr_Pass = 0.92
                            MAGG = 1
                        Else

                            Corr_Presa = 1.0425
                            Corr_Pass = 1.12
                            MAGG = 1
                        End If

                        ' Passes False where size 29 passes F_60hz, so BetaCond sees no frequency
                        ' flag for this size. F_60hz still influences which branch runs. Sizes 46
                        ' and 57 behave the same way.
                        BETA_cal = BetaCond(10, False)
                        Coeff_Beta_Teorico = 0.75

                        Geometria = "Circuiti"

                        Prevalenza_P30 = "24/17"
                        Prevalenza_NoPump = "NO PUMP"
                        Prevalenza_P15 = "16/10"
                        Prevalenza_P50 = "49/38"
                    Else
                        'DATI EVAPORATORE
                        Compressore = "HCP120400-3-50R407c"

                        .NumeroCompressori = 1
                        .NumeroCircuiti = 1

                        If AIR = 1 Then
                            Corr_Presa = 1.135
                            Corr_Pass = 1.083
                            MAGG = 1
                        Else
                            Corr_Presa = 1
                            Corr_Pass = 1
                            MAGG = 1
                        End If

                        ' The Corr_DP, Corr_DP_Prove and centrifugal factor set on this branch are
                        ' assigned again after End If with the same values.
                        BETA_cal = 2461
                        Coeff_Beta_Teorico = 1
                        Corr_DP = 1
                        Corr_DP_Prove = 1
                        Beta_Correttivo_Cenrifughi = 1

                        Geometria = "Piastre"
                        Evaporatore = "C5540R407cAcqua"

                        Prevalenza_P30 = "29/23,1"
                        Prevalenza_NoPump = "NO PUMP"
                        Prevalenza_P15 = "16/10"
                        Prevalenza_P50 = "49/40"

                    End If
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    ' Plate values grow with size: 40, 54, 76 and 94 for sizes 29, 39, 46 and 57.
                    Numero_piastre = 54
                    Coeff_flow1 = 6.192
                    Coeff_perd1 = 36


                    'DATI EVAPORATORE
                    Lunghezza_pacco_m = 0.85
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 10
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali

                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 52
                    Else
                        .LivelloPressioneAcustica = 50
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1

                    .PrevalenzaVentilatoreCentrifugo = 180

                    WaterCond("ONDA CT 52")
                    NCond = 1

                    Corr_WH2O = 1
                    Corr_DPAC = 1


                ' Same structure as size 39. The Else branch uses a different compressor string
                ' and a fixed BETA_cal of 2977.
                Case 46
                    If (F_60hz And icep60 = False) Or (AIR = 0 And CENTRIFUGAL = 0) Then

                        Compressore = "ZR16M3"
                        .NumeroCompressori = 1
                        .NumeroCircuiti = 1

                        If AIR = 1 Then
                            Corr_Presa = 1.158
                            Corr_Pass = 0.925
                            MAGG = 1
                        Else
                            Corr_Presa = 1.0245
                            Corr_Pass = 1.124
                            MAGG = 1
                        End If

                        BETA_cal = BetaCond(11, False)
                        Coeff_Beta_Teorico = 0.75
                        Corr_DP = 1
                        Corr_DP_Prove = 1
                        Beta_Correttivo_Cenrifughi = 1

                        Geometria = "Circuiti"

                        Prevalenza_P30 = "28/22"
                        Prevalenza_NoPump = "NO PUMP"
                        Prevalenza_P15 = "16/10"
                        Prevalenza_P50 = "47/38"
                    Else
                        'DATI EVAPORATORE
                        Compressore = "SZ 161 dwp380-1-50R407c"
                        '=========================================
                        .NumeroCompressori = 1
                        .NumeroCircuiti = 1

                        If AIR = 1 Then
                            Corr_Presa = 1.027
                            Corr_Pass = 1.08
                            MAGG = 1
                        Else
                            Corr_Presa = 1
                            Corr_Pass = 1
                            MAGG = 1
                        End If

                        ' With TOUTC at 0 or above and all other factors 1, BETA_cal_h_x_K is 2977
                        ' on this branch.
                        BETA_cal = 2977
                        Coeff_Beta_Teorico = 1
                        Corr_DP = 1
                        Corr_DP_Prove = 1
                        Beta_Correttivo_Cenrifughi = 1

                        Geometria = "Piastre"
                        Evaporatore = "C5540R407cAcqua"

                        Prevalenza_P30 = "27/23,1"
                        Prevalenza_NoPump = "NO PUMP"
                        Prevalenza_P15 = "16/10"
                        Prevalenza_P50 = "46/40"

                    End If

                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    Numero_piastre = 76
                    Coeff_flow1 = 8.36
                    Coeff_perd1 = 37

                    'DATI EVAPORATORE
                    Lunghezza_pacco_m = 0.8
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 12
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 52
                    Else
                        .LivelloPressioneAcustica = 50
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1


                    .PrevalenzaVentilatoreCentrifugo = 160


                    WaterCond("ONDA CT 52")
                    NCond = 1

                    Corr_WH2O = 1
                    Corr_DPAC = 1

                ' Largest size with this two-branch test. It uses the "ONDA CT 63" condenser and
                ' Corr_DPAC 0.8.
                Case 57

                    If (F_60hz And icep60 = False) Or (AIR = 0 And CENTRIFUGAL = 0) Then
                        'DATI EVAPORATORE
                        Compressore = "ZR19M3"
                        .NumeroCompressori = 1
                        .NumeroCircuiti = 1

                        If AIR = 1 Then
                            Corr_Presa = 1.128
                            Corr_Pass = 0.968
                            MAGG = 1

                        Else
                            Corr_Presa = 1.036
                            Corr_Pass = 1.1268
                            MAGG = 1
                        End If
                        ' The first branch uses Coeff_Beta_Teorico 0.85; the fixed-value branch
                        ' uses 1.
                        BETA_cal = BetaCond(12, False)
                        Coeff_Beta_Teorico = 0.85
                        Corr_DP = 1
                        Corr_DP_Prove = 1
                        Beta_Correttivo_Cenrifughi = 1

                        Geometria = "Circuiti"

                        Prevalenza_P30 = "27/22"
                        Prevalenza_NoPump = "NO PUMP"
                        Prevalenza_P15 = "15/10"
                        Prevalenza_P50 = "47/24"

                    Else
                        'DATI EVAPORATORE
                        Compressore = "SZ 185 dwp380-1-50R407c"

                        .NumeroCompressori = 1
                        .NumeroCircuiti = 1

                        If AIR = 1 Then
                            Corr_Presa = 1.092
                            Corr_Pass = 1.111
                            MAGG = 1
                        Else
                            Corr_Presa = 1
                            Corr_Pass = 1
                            MAGG = 1
                        End If

                        ' A fixed value on this branch, so neither BetaCond nor F_60hz plays a
                        ' part.
                        BETA_cal = 3173
                        Coeff_Beta_Teorico = 1
                        Corr_DP = 1
                        Corr_DP_Prove = 1
                        Beta_Correttivo_Cenrifughi = 1

                        Geometria = "Piastre"
                        Evaporatore = "C5540R407cAcqua"

                        Prevalenza_P30 = "25/23,1"
                        Prevalenza_NoPump = "NO PUMP"
                        Prevalenza_P15 = "15/10"
                        Prevalenza_P50 = "52/49"

                    End If

                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    Numero_piastre = 94
                    Coeff_flow1 = 9.8
                    Coeff_perd1 = 37

                    'DATI EVAPORATORE
                    Lunghezza_pacco_m = 1
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 14
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 53
                    Else
                        .LivelloPressioneAcustica = 52
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1


                    .PrevalenzaVentilatoreCentrifugo = 200

                    ' At TOUTC ≥ 0 the product used later is unaffected by Corr_DPAC; it is simply
                    ' another value this case leaves in shared state.
                    WaterCond("ONDA CT 63")
                    NCond = 1

                    Corr_WH2O = 1
                    Corr_DPAC = 0.8

                ' From here on, each size has one compressor set and no branch on F_60hz except
                ' through BetaCond. Two compressors feed two circuits, and Corr_Perdite is first
                ' assigned in this size.
                Case 76
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW210"
                    Compressore = "ZR12M3"
                    '===========================

                    .NumeroCompressori = 2
                    .NumeroCircuiti = 2

                    ' Only Corr_Presa and Corr_Pass depend on AIR here; MAGG is 1 either way.
                    If AIR = 1 Then
                        Corr_Presa = 1.1545

                        Corr_Pass = 0.923

                        MAGG = 1
                    Else
                        Corr_Presa = 1.05385

                        Corr_Pass = 1.087
                        MAGG = 1
                    End If

                    ' With TOUTC at 0 or above, BETA_cal_h_x_K = BetaCond(13, F_60hz) × 0.75.
                    BETA_cal = BetaCond(13, F_60hz)
                    Coeff_Beta_Teorico = 0.75

                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE
                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 0.85
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 20
                    N_tubi_per_rango = 14
                    ' With N_ranghi 20 this gives 20 circuits.
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 58
                    Else
                        .LivelloPressioneAcustica = 54
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1

                    Corr_Perdite = 1

                    Prevalenza_P30 = "26/22"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "15/8"
                    Prevalenza_P50 = "46/24"
                    .PrevalenzaVentilatoreCentrifugo = 100


                    WaterCond("ONDA CT 52")
                    ' Two condensers, matching the two circuits.
                    NCond = 2


                    Corr_WH2O = 1
                    ' Lowest Corr_DPAC of all the sizes.
                    Corr_DPAC = 0.55


                ' Same layout as size 76, with a larger compressor, 24 ranks, a different
                ' condenser and Coeff_Beta_Teorico 0.78.
                Case 90
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW260"
                    Compressore = "ZR16M3"
                    '===========================

                    .NumeroCompressori = 2
                    .NumeroCircuiti = 2

                    If AIR = 1 Then

                        Corr_Presa = 1.14
                        Corr_Pass = 0.9485

                        MAGG = 1
                    Else
                        Corr_Presa = 1.0573
                        Corr_Pass = 1.0735
                        MAGG = 1
                    End If

                    BETA_cal = BetaCond(14, F_60hz)
                    Coeff_Beta_Teorico = 0.78
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE
                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 0.8
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 24
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 58
                    Else
                        .LivelloPressioneAcustica = 54
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1
                    Corr_Perdite = 1


                    Prevalenza_P30 = "28/16"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "15/8"
                    Prevalenza_P50 = "45/24"

                    .PrevalenzaVentilatoreCentrifugo = 100

                    WaterCond("ONDA CT 63")
                    NCond = 2

                    Corr_WH2O = 1
                    Corr_DPAC = 0.6

                ' Same layout as size 90, with a longer pack, 28 ranks and Coeff_Beta_Teorico
                ' 0.81.
                Case 116
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW330"
                    Compressore = "ZR19M3"
                    '===========================

                    .NumeroCompressori = 2
                    .NumeroCircuiti = 2

                    If AIR = 1 Then
                        Corr_Presa = 1.1835
                        Corr_Pass = 0.9457
                        MAGG = 1
                    Else
                        Corr_Presa = 1.058
                        Corr_Pass = 1.136
                        MAGG = 1
                    End If

                    BETA_cal = BetaCond(15, F_60hz)
                    Coeff_Beta_Teorico = 0.81
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE
                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 1.05
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 28
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 58
                    Else
                        .LivelloPressioneAcustica = 54
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1
                    Corr_Perdite = 1


                    Prevalenza_P30 = "25/16"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "13/6"
                    Prevalenza_P50 = "54/36"

                    .PrevalenzaVentilatoreCentrifugo = 100

                    WaterCond("ONDA CT 63")
                    NCond = 2

                    Corr_WH2O = 1
                    Corr_DPAC = 0.6

                ' Four compressors share two circuits from this size on.
                Case 150
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW420"
                    Compressore = "ZR12M3"
                    '===========================

                    .NumeroCompressori = 4
                    .NumeroCircuiti = 2
                    If AIR = 1 Then
                        Corr_Presa = 1.1475
                        Corr_Pass = 0.9012
                        MAGG = 1
                    Else
                        Corr_Presa = 1.02975
                        Corr_Pass = 1.0846
                        MAGG = 1
                    End If

                    ' A fixed value. With TOUTC at 0 or above, BETA_cal_h_x_K = 8424 × 0.8 =
                    ' 6739.2; at TOUTC = -5, Coeff_Beta_Teorico becomes 0.9 and the product is
                    ' 7581.6.
                    BETA_cal = 8424
                    Coeff_Beta_Teorico = 0.8
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE
                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 0.85
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 40
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 62
                    Else
                        .LivelloPressioneAcustica = 56
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1
                    Corr_Perdite = 1


                    Prevalenza_P30 = "32/16"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "12/6"
                    Prevalenza_P50 = "51/36"
                    .PrevalenzaVentilatoreCentrifugo = 180

                    WaterCond("ONDA CT 104")
                    NCond = 2

                    Corr_WH2O = 1
                    Corr_DPAC = 0.8
                ' Same layout as size 150, but BETA_cal comes from BetaCond(17, F_60hz) and there
                ' are 48 ranks.
                Case 183
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW510"
                    Compressore = "ZR16M3"
                    '===========================

                    .NumeroCompressori = 4
                    .NumeroCircuiti = 2
                    If AIR = 1 Then
                        Corr_Presa = 1.13605
                        Corr_Pass = 0.9596
                        MAGG = 1
                    Else
                        Corr_Presa = 1.0572
                        Corr_Pass = 1.082
                        MAGG = 1
                    End If

                    BETA_cal = BetaCond(17, F_60hz)
                    Coeff_Beta_Teorico = 0.8
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE
                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 0.8
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 48
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 62
                    Else
                        .LivelloPressioneAcustica = 56
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1
                    Corr_Perdite = 1


                    Prevalenza_P30 = "31/16"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "10/6"
                    Prevalenza_P50 = "53/40"
                    .PrevalenzaVentilatoreCentrifugo = 180

                    WaterCond("ONDA CT 104")
                    NCond = 2

                    Corr_WH2O = 1
                    Corr_DPAC = 1

                ' Same layout as size 183, with a fixed BETA_cal, 56 ranks and a higher
                ' Corr_Perdite.
                Case 230
                    If .Frequenza = "60Hz" And SPECIAL = False Then .Modello = "PCW650"
                    Compressore = "ZR19M3"
                    '===========================

                    .NumeroCompressori = 4
                    .NumeroCircuiti = 2
                    If AIR = 1 Then
                        Corr_Presa = 1.148
                        Corr_Pass = 1
                        MAGG = 1
                    Else
                        ' With AIR not 1, both factors are 1.
                        Corr_Presa = 1
                        Corr_Pass = 1
                        MAGG = 1
                    End If

                    ' With TOUTC at 0 or above, BETA_cal_h_x_K = 12892 × 0.82 = 10571.44.
                    BETA_cal = 12892
                    Coeff_Beta_Teorico = 0.82
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE
                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 1.05
                    Diametro_tubi_m = 0.01011
                    N_ranghi = 56
                    N_tubi_per_rango = 14
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 64
                    Else
                        .LivelloPressioneAcustica = 58
                    End If

                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1
                    Corr_Perdite = 1.65


                    Prevalenza_P30 = "28/21"
                    Prevalenza_NoPump = "NO PUMP"
                    ' This size has no 1.5 Bar or 5 Bar value, so choosing pump 1 or 3 copies "-".
                    Prevalenza_P15 = "-"
                    Prevalenza_P50 = "-"
                    .PrevalenzaVentilatoreCentrifugo = 180

                    WaterCond("ONDA CT 146")
                    NCond = 2

                    Corr_WH2O = 1
                    Corr_DPAC = 1
                ' Sizes 310 and 360 neither change .Modello nor branch on AIR for Corr_Presa and
                ' Corr_Pass. They do not assign .PrevalenzaVentilatoreCentrifugo, so it keeps its
                ' previous value.
                Case 310

                    Compressore = "ZR250KCE"

                    .NumeroCompressori = 4
                    .NumeroCircuiti = 2

                    Corr_Presa = 1.2818
                    Corr_Pass = 0.8711
                    MAGG = 1

                    ' With TOUTC at 0 or above and all other factors 1, BETA_cal_h_x_K is 11500.
                    BETA_cal = 11500

                    Coeff_Beta_Teorico = 1
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE

                    Geometria = "Circuiti"
                    ' Differs from the smaller tube sizes: diameter 0.0095 and 4 tubes per rank,
                    ' with 61 ranks.
                    Lunghezza_pacco_m = 2.5
                    Diametro_tubi_m = 0.0095
                    N_ranghi = 61
                    N_tubi_per_rango = 4
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 65
                    Else
                        .LivelloPressioneAcustica = 58
                    End If


                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1
                    Corr_Perdite = 5
                    Prevalenza_P30 = "34/21"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "-"
                    Prevalenza_P50 = "-"

                    WaterCond("ONDA CR 135")
                    NCond = 2
                    ' Only sizes 310 and 360 set Corr_WH2O below 1.
                    Corr_WH2O = 0.6
                    Corr_DPAC = 0.45
                ' Matches size 310 apart from the compressor string, the correction values,
                ' BETA_cal, Coeff_Beta_Teorico and the 3 Bar head string.
                Case 360
                    Compressore = "ZR310KCE"

                    .NumeroCompressori = 4
                    .NumeroCircuiti = 2

                    Corr_Presa = 1.284
                    Corr_Pass = 0.998
                    MAGG = 1

                    ' With TOUTC at 0 or above, BETA_cal_h_x_K = 20190 × 0.81 = 16353.9.
                    BETA_cal = 20190

                    Coeff_Beta_Teorico = 0.81
                    Corr_DP = 1
                    Corr_DP_Prove = 1
                    Beta_Correttivo_Cenrifughi = 1

                    'DATI EVAPORATORE

                    Geometria = "Circuiti"
                    Lunghezza_pacco_m = 2.5
                    Diametro_tubi_m = 0.0095
                    N_ranghi = 61
                    N_tubi_per_rango = 4
                    Num_circuiti_refrig = N_ranghi

                    'Dati Generali
                    If AIR = 1 Then
                        .LivelloPressioneAcustica = 65
                    Else
                        .LivelloPressioneAcustica = 58
                    End If


                    Corr_Ksdisp = 1
                    Corr_Ksdisp_Prove = 1
                    Corr_Ksdisp_Dichiarato = 1
                    Corr_Perdite = 5


                    Prevalenza_P30 = "31/21"
                    Prevalenza_NoPump = "NO PUMP"
                    Prevalenza_P15 = "-"
                    Prevalenza_P50 = "-"

                    WaterCond("ONDA CR 135")
                    NCond = 2
                    Corr_WH2O = 0.6
                    Corr_DPAC = 0.45

            End Select

            'modifiche x tutti i chiller
            If TOUTC < 0 Then

                ' x + (x - 1) × TOUTC/10 moves x toward 1 by a fraction |TOUTC|/10 of its distance
                ' from 1, and leaves values of exactly 1 alone. Example: 1.2 at TOUTC = -5 becomes
                ' 1.2 + 0.2 × (-0.5) = 1.1. Corr_Presa, Corr_Pass and Corr_DP are not shifted.
                Corr_DP_Prove = Corr_DP_Prove + ((Corr_DP_Prove - 1) * TOUTC / 10)
                ' 0.81 reaches exactly 1 at TOUTC = -10. Below -10 it passes beyond 1: at -20,
                ' 0.81 + (-0.19) × (-2) = 1.19.
                Coeff_Beta_Teorico = Coeff_Beta_Teorico + ((Coeff_Beta_Teorico - 1) * TOUTC / 10)
                Corr_Ksdisp_Prove = Corr_Ksdisp_Prove + ((Corr_Ksdisp_Prove - 1) * TOUTC / 10)
                ' Runs for every index, including one that matched no Case, in which case it
                ' shifts values left by earlier calls.
                Corr_Ksdisp_Dichiarato = Corr_Ksdisp_Dichiarato + ((Corr_Ksdisp_Dichiarato - 1) * TOUTC / 10)
            End If

            ' Every case shown also sets this factor to 1, so the product below always receives 1
            ' for it.
            If CENTRIFUGAL = 0 Then Beta_Correttivo_Cenrifughi = 1

            ' Must follow the TOUTC block so the shifted factors are included. Example for size 3
            ' at TOUTC = -5: Corr_DP_Prove 1.2 becomes 1.1 and the result is BETA_cal × 1.1.
            BETA_cal_h_x_K = BETA_cal * Corr_DP * Corr_DP_Prove * Coeff_Beta_Teorico * Beta_Correttivo_Cenrifughi

            ' Any .Gamma other than exactly "ICE" goes to Caratteristiche_HLS. Both calls run only
            ' after every per-model value and BETA_cal_h_x_K have been assigned.
            If .Gamma = "ICE" Then
                ' MYCHILLER.indice holds the same value as indice, from the assignment at the top.
                Call CaratteristicheICE(MYCHILLER.indice)
            Else
                Call Caratteristiche_HLS(MYCHILLER.indice)
            End If

            ' Picks one of the four head strings stored by the branch. A value outside 0 to 3
            ' leaves .TipoDiPompa and .PrevalenzaPompa unchanged.
            Select Case IndicePompaSelezionata
                Case 0
                    .TipoDiPompa = "NO PUMP"
                    .PrevalenzaPompa = Prevalenza_NoPump
                Case 1
                    .TipoDiPompa = "1.5 Bar"
                    ' For sizes with no 1.5 Bar figure this copies "-".
                    .PrevalenzaPompa = Prevalenza_P15
                Case 2
                    .TipoDiPompa = "3 Bar (std)"
                    .PrevalenzaPompa = Prevalenza_P30
                Case 3
                    .TipoDiPompa = "5 Bar"
                    .PrevalenzaPompa = Prevalenza_P50
            End Select
        End With

        ' Assigned last and outside the With block, so it is 6 on return for every index, whatever
        ' the calls above did with it.
        MYCHILLER.PressioneDiProgetto = 6

    End Sub

End Module
