''' <summary>
''' Holds the program's shared state as public module fields that every module and form can reach
''' without qualification, so a value set by one routine is read by another. Varie loads and saves
''' MyLingua and Agreement, clears MYCHILLER, and builds StringaConfigurazione from SPECIAL,
''' CENTRIFUGAL and other flags, while UM fills Uml and umP according to Units. Fields declared
''' without As are Object, start as Nothing and are late-bound, so they accept any value and
''' conversion happens where they are used. No call order is enforced, and each field simply keeps
''' its last assignment.
''' </summary>
Module Variabili_Pubbliche
    Public Software As String
    Public Software2 As String
    ''' <summary>
    ''' This is one of the few strings here with an initial value; most start as Nothing, which VB
    ''' string comparisons treat like an empty string.
    ''' </summary>
    Public MyBrand As String = "LANROTEC"
    ''' <summary>
    ''' This default language code is used until ReadConfiguration replaces it with the first line
    ''' of optionNew.cfg, and WriteConfiguration saves it back as that same first line.
    ''' </summary>
    Public MyLingua As String = "IT"
    Public BRAND As String
    ''' <summary>
    ''' This Hashtable is non-generic and is created with the module, so its keys and values are
    ''' Object and must be cast when read back.
    ''' </summary>
    Public MyHashTable As New Hashtable
    Public indice As Integer
    Public Selezione_Attuale As Integer
    ''' <summary>
    ''' An upper bound of 35 gives 36 Integer slots, indexed 0 to 35, all 0 at start.
    ''' </summary>
    Public ModelliSelezionati(35) As Integer
    ''' <summary>
    ''' Bounds of 4 and 31 give a 5 × 32 grid of 160 Object cells, each Nothing until assigned.
    ''' </summary>
    Public DatiModulo(4, 31) As Object
    Public NuovaMiscela As Boolean
    Public NuovaSelezione As Boolean
    Public NewSelection As Integer
    Public Miscela_OK As Boolean
    Public Riscrittura As Boolean
    Public SommaPercentuale As Double
    Public NUMERO_SELEZIONE As Integer
    ''' <summary>
    ''' This single shared instance is built when the module loads; AzzeraChiller clears its members
    ''' in place instead of replacing it, so every holder of this reference sees the cleared values.
    ''' </summary>
    Public MYCHILLER As New CHILLER
    ''' <summary>
    ''' The array has five slots, 0 to 4, each Nothing until a CHILLER is stored, so the members of
    ''' an unfilled slot cannot be read.
    ''' </summary>
    Public CHILLER_SELEZIONATO(4) As CHILLER
    Public MyChlList As New List(Of CHILLER)
    Public MyListOfChiller As New List(Of CHILLER)

    Public IndiceColonna As Integer
    Public CiSonoColonneLibere As Boolean
    Public TabAttivate As Boolean
    Public Digit As String
    Public Mo1 As String
    Public Mo2 As String
    Public REFRIGERANTE2 As String
    Public SelezioneImpossibile As Boolean
    Public PrimoIngresso As Boolean
    ''' <summary>
    ''' With no As clause this field is Object, and the same holds for every untyped field below,
    ''' each of which starts as Nothing.
    ''' </summary>
    Public Selezioni_Attive
    Public ControlloOK As Boolean
    Public Evaporatore As String = ""
    ''' <summary>
    ''' When True, CreaStringaConfigurazione appends "SP" and skips the "60" suffix, although a "50"
    ''' suffix is still added when HERTZ50 is 1.
    ''' </summary>
    Public SPECIAL As Boolean
    ''' <summary>
    ''' CreaStringaConfigurazione rebuilds this from empty; for example, AIR 1, CENTRIFUGAL 0,
    ''' AUTOMATICO 1 and HERTZ50 1 give "AA50".
    ''' </summary>
    Public StringaConfigurazione As String
    Public nota1 As String
    Public nota2 As String
    Public nota3 As String
    Public NotaLAT As String
    Public NotaLW As String
    Public NotaLATLW As String
    ''' <summary>
    ''' Agreement starts False and is saved as the second line of optionNew.cfg; ReadConfiguration
    ''' assigns that line's text to it and relies on implicit string-to-Boolean conversion.
    ''' </summary>
    Public Agreement As Boolean = False
    Public LATLW_flag As Boolean
    Public LAT_flag As Boolean
    Public LW_flag As Boolean

    Public N_Piastre As Integer
    Public CalLat_Cal
    Public Tev
    Public TINEV_m
    Public TemperaturaAmbiente_minima
    Public TING
    Public TINGC
    Public UMREL
    Public TAMB
    Public TOUT
    Public TOUTC
    Public FF
    Public FFC
    Public TAMB_minima
    Public UnitàTemperatura As String
    Public UnitàPressione As String
    Public UnitàPortata As String
    Public UnitàCoeffSporc As String
    Public DEWPR407C1
    Public BUBBLER407C1
    Public QAcquaGli1
    Public CpAcquaGli1
    Public RoAcquaGli1
    Public MuAcquaGli1
    Public LambdaAcquaGli1
    Public DPfreon1
    Public BETA_cal_h_x_K
    Public MTD
    Public MTDcalc
    Public DTml As Double
    Public REFR
    Public CDPfreon
    Public NTfreon
    Public NCfreon
    Public Ltubi
    Public TdewAspCompr
    Public DTRefrig
    Public DpRefrig
    Public PevapIN
    Public TevapIN
    Public SupScamMedAcquaFreon
    Public AlfaH2O
    Public AlfaR407C
    Public DestFreon
    Public DintFreon
    Public LtotTubiFreon
    Public NtubiFreon
    Public PevapLimite
    Public DATI_CHILLER_OK As Boolean
    Public CondA
    Public CondB
    Public CondC
    Public CondD
    Public SSCOND
    Public NCond
    Public Lambda
    Public DeqH2Oidr
    Public DeqH2Oterm
    Public DintTuboH2O
    Public Nusselt
    Public ReynoldsTerm
    Public NumeroPrandtl
    Public NumeroNusselt
    Public VelocitàAcqua
    Public Mu
    Public CpAcqua
    Public CalfaR407c
    Public hREFRIG1
    Public alfai
    Public alfae
    Public deltapicond
    Public espdp
    Public C0
    Public Perdite
    Public Flow_m3_h
    Public Flowr_m3h
    Public Portata_Immessa
    Public Potenza As String
    Public Power
    Public Potenza_Immessa
    Public Inserita
    Public Prevalenza_in_Pascal As String
    Public PREV_CENTRIFUGHI_PASCAL
    Public PREV_CENTRIFUGHI_NOMINALE_PASCAL
    ''' <summary>
    ''' Varie compares this value with 0 and 1 and writes it to option.cfg; when AIR is 1, any value
    ''' other than 0 or 1 leaves out the leading letter of StringaConfigurazione.
    ''' </summary>
    Public CENTRIFUGAL
    Public Frequenza
    Public Portata_aria_centrifughi
    Public LPacco
    Public NRanghi
    Public NTubi_x_Rango
    Public DTubi
    Public HPacco
    Public Sup_Front
    Public Ch_H2O
    Public Ch_R407C
    Public Num_Circ_Refr
    Public h_H20
    Public h_Freon
    Public AlfaDp_ICE
    Public Portata_Prevista
    Public Potenza_Prevista
    Public Corr_Presa
    Public Presa_Nominale
    Public Corr_Pass
    Public hW_ICE1
    Public DPw_ICE1
    Public Prevalenza_P30
    Public Prevalenza_NoPump
    Public Prevalenza_P15
    Public Prevalenza_P50
    Public IndicePompaSelezionata As Integer
    Public MaxPressureHydraulicCircuit
    Public Corr_DP
    Public Corr_DP_Prove
    Public Coeff_Beta_Teorico
    Public Corr_Ksdisp
    Public Corr_Ksdisp_Prove
    Public Corr_Ksdisp_Dichiarato
    Public Corr_WH2O
    Public Corr_DPAC
    Public Corr_Perdite
    Public Beta_Correttivo_Cenrifughi
    Public Corr_DeltaP
    Public MAGG
    Public Ft
    Public coeff_C1
    Public coeff_C2
    Public coeff_D1
    Public coeff_D2
    Public Np_evap
    Public coeff_A
    Public coeff_B
    Public Fattore_sperimentale
    Public coeff_B1
    Public coeff_B2
    Public Fattore_sperimentale2
    Public Superficie_di_scambio_m2
    Public Numero_Condensatori
    Public Capacity_teorica
    Public Fattore_sperimentale0
    Public Capacity_effettiva
    Public VengoDaCadOut As Boolean
    Public DatoMemorizzato As Boolean
    Public CorrResa_OK_DBDT
    Public ConvergenzaRaggiunta As Boolean
    Public Err_Evap
    Public Err_Cond
    Public Err_Compr
    Public Ksneces_KSdisp
    Public MTD_MTDcalc
    Public PResaNeces_PResaDisp
    Public ConvergenzaEvaporatoreOK As Boolean
    Public ConvergenzaCondensatoreOK As Boolean
    Public Pressione_aspiraz_compress_bara
    Public Pressione_mand_compress_bara
    Public Portata_acqua_m3_h As Double
    Public PcondLimite
    Public K_publice_scambio
    Public TipoConvergenza As Integer
    Public FineCalcolo As Boolean
    Public ValoreIniziale_Pasp As Boolean
    Public ValoreIniziale_Pmand As Boolean
    Public C1_Dp
    Public C2_Dp
    ' Variabili in arrivo da frm dati geometrici evaporatore
    Public Modello_Evaporatore
    Public Delta_Evap
    Public Evap_Pot_disponibile
    Public Temp_ingr_acqua_evap_C
    ''' <summary>
    ''' Because this is an Integer, a fractional percentage assigned here is rounded to a whole
    ''' number, with halves going to the even neighbour, so 12.5 becomes 12.
    ''' </summary>
    Public Percent_peso_glicole_etilenico_ As Integer
    Public Temp_aria_raffreddamento_C
    Public Temp_usc_acqua_evap_C
    Public Alim2 As String
    Public Alim3 As String
    Public PotAss As String
    Public PotAss2 As String
    Public PotAss3 As String
    Public PotInst As String
    Public PotInst2 As String
    Public PotInst3 As String
    Public FLA As String
    Public FLA2 As String
    Public FLA3 As String
    Public PortataVentilatore As String
    Public PortataVentilatore2 As String
    Public PortataVentilatore3 As String
    Public PotAssVentilatore As String
    Public PotAssVentilatore2 As String
    Public PotAssVentilatore3 As String
    Public FLAVentilatore As String
    Public FLAVentilatore2 As String
    Public FLAVentilatore3 As String
    ''' <summary>
    ''' UnitaMisura changes the unit labels only when this equals "IT"; Nothing or any other text
    ''' leaves them unchanged.
    ''' </summary>
    Public Units As String
    ''' <summary>
    ''' In the "IT" case UnitaMisura sets this to "mm" and umP to "kg".
    ''' </summary>
    Public Uml As String
    Public umP As String
    Public Freq As String

    Public Portata_acqua_l_h
    Public Portata_acqua_nominale_l_h
    Public Portata_acqua_m3_s
    Public Resa_frig_Necessaria_kW
    Public Temp_Dew_aspiraz_compress_C
    Public Temp_Bubble_aspiraz_compress_C
    Public Temp_Media_Aspiraz_tra_Dew_e_Bubble_C
    Public P_Evap_IN
    Public Temp_Evap_IN_C
    Public Temp_Dew_mandata_compress_C
    Public Temp_Bubble_mandata_compress_C
    Public Temp_Media_Mandata_tra_Dew_e_Bubble_C
    Public MTDcond
    Public DP_acqua_teor_mbar
    Public QCondCalc
    Public TC_calc_C
    Public Velocità_H2O_m_s
    Public DP_Refrigerante_kPa
    Public DP_Refrigerante_C
    Public DP_acqua_bar
    Public DTML_C
    Public KS_Necess_kcal_h_C
    Public hH2O_kcal_m2_h_C
    Public hR407C_kcal_m2_h_C
    Public KS_Disp_kcal_h_C
    Public Lunghezza_pacco_m
    Public Diametro_tubi_m
    Public N_ranghi
    Public N_tubi_per_rango
    Public Num_circuiti_refrig
    Public Altezza_pacco_m
    Public Profondità_pacco_m
    Public Diagonale_più_25mm_per_parte_m
    Public N_tubi_refrig_n
    Public Lunghezza_totale_tubi_m
    Public Sup_di_scambio_m2
    Public Sup_frontale_m2
    Public ChH2O
    Public ChR407C
    Public a_DP
    Public C_Dp_Refrigerante
    Public Lunghezza_totale_tubi_freon_m
    Public Superficie_di_scambio_media_H2O_Freon_m2
    Public TipoCalcolo As String = ""
    Public Compressore
    Public GammaChiller
    Public Modello
    Public Geometria As String
    Public Diametro_interno_tubo_acqua_m
    Public Diametro_esterno_tubi_freon_m
    Public Diametro_interno_tubi_freon_m
    Public Lunghezza_tubi_freon_m
    Public Numero_tubi_freon
    Public C_alfa_R407C
    Public Fatt_Corr_Evaporatore
    Public Velocità_acqua_m_s
    Public Deq_idraulico_lato_acqua_m
    Public Deq_termodinamico_lato_acqua_m
    Public Ro_densità_acqua_kg_m3
    Public cp_acqua_j_kg_C
    Public mu_viscosità_dinamica_H2O_a_20C_kg_m_s
    Public lambda_conduttività_acqua_a_20C_W_m_K
    Public Reynolds_idraulico
    Public Reynolds_termodinamico
    Public Alfa_coefficiente_di_scambio_H2O_W_m2_K
    Public Alfa_coefficiente_di_scambio_R407C_W_m2_K
    Public Ks_disponibile_W_K
    Public Ks_necessario_W_K
    Public DP_Refrigerante_evaporatore_kPa
    Public DP_H2O_kPa
    ''' <summary>
    ''' Typed Double fields such as this one start at 0 rather than Nothing.
    ''' </summary>
    Public Potenza_evaporatore_kW As Double
    Public Coeff_perd1 As Double
    Public Coeff_flow1 As Double
    Public Portata_kg_s_piastra As Double
    Public Numero_piastre As Double
    Public deltaTev As Double
    ''' <summary>
    ''' An upper bound of 150 gives 151 untyped elements, indexed 0 to 150.
    ''' </summary>
    Public Numero_Riga(150)
    Public icep60 As Double
    ''' <summary>
    ''' This array has nine untyped elements, indexed 0 to 8.
    ''' </summary>
    Public P(8)
End Module
