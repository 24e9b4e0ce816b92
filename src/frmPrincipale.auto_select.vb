' Records, ranks and identifies candidate chiller selections for the main form through one routine
' whose branch is picked by the action string. "MEMO" converts the current inputs from the user's
' units, computes the glycol percentage and the capacity deviation, writes one 43-column row of
' Alfa for the slot counted by Nalt, and appends a CHILLER built from MYCHILLER to
' MyListOfChiller. "SCALA" works on three slots: it drops the slot with the lowest DF_fin, moves
' the other two down, and re-enters the MEMO code at Ripeti to fill slot 3. "CORRISPONDENZA" maps
' an iteration number to a model name, range and database ID for the selected cooling option, then
' loads that ID's minimum temperatures from the chiller table.
Imports System.Deployment.Application
Imports System.Data.OleDb


Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' azione selects the branch. Iterazione indexes DF in MEMO and SCALA and picks the model in
    ''' CORRISPONDENZA. Any other azione value falls through all three blocks and does nothing.
    ''' </summary>
    Private Sub auto_select(ByVal azione, ByVal Iterazione, ByVal indice)

        ' D_LL and LL keep their contents between calls but serve only as scratch space in SCALA,
        ' which clears rows 1 to 3 before using them; rows 0 and 4 are never touched. Each LL row
        ' has 43 columns, matching Alfa's columns 0 to 42.
        Static D_LL(0 To 4)

        'DATE MEMORIZZATE

        Static LL(0 To 4, 0 To 42)

        ' Both offsets start at zero on every call, so if neither of their conditions below is
        ' met, the glycol percentage comes out as 0.
        Dim Offset_Temperatura_Max_Glycole As Double

        Dim Offset_Temperatura_Min_Glycole As Double

        Dim Massimo_offset_Glicole As Double

        Dim C_fan

        Dim Clz_e, Clz_g, S_usc, S_usc_g, Stemp_amb, Stemp_amb_m As Double

        ' g is the Alfa/DF_fin slot being written and p is the slot SCALA drops. p starts at 0,
        ' which matches no slot.
        Dim g, p As Integer


        ' A fresh MEMO takes the next slot by incrementing the shared counter Nalt. The SCALA path
        ' jumps to Ripeti below this block, so it reuses slot 3 without changing Nalt.
        If azione = "MEMO" Then

            Nalt = Nalt + 1
            g = Nalt
            DF_fin(g) = DF(Iterazione)

        End If

' SCALA sets g = 3 and azione = "MEMO" before jumping here, so the code below stores the new
' candidate into the freed third slot.
Ripeti:

        If azione = "MEMO" Then


            ' Only R407 = 1 changes REFRIGERANTE; any other value leaves the previous refrigerant
            ' name in place.
            Select Case FunzioniPerAlgoritmi.R407
                    Case 1
                        FunzioniPerAlgoritmi.REFRIGERANTE = "R407C"
            End Select

            ' C_fan is the air flow brought to a common basis. Selection 0 is taken as entered,
            ' and each other selection is scaled by its fixed factor; for example, selection 3
            ' with Flow 1607 gives 1000. An unlisted selection leaves C_fan empty, and that empty
            ' value is what gets stored in Alfa column 1.
            Select Case FunzioniPerAlgoritmi.FlussoAria
                Case 0
                    C_fan = FunzioniPerAlgoritmi.Flow
                Case 1
                    C_fan = FunzioniPerAlgoritmi.Flow * 293.15 / 273.15
                Case 2
                    C_fan = FunzioniPerAlgoritmi.Flow * 293.15 / 16389
                Case 3
                    C_fan = FunzioniPerAlgoritmi.Flow / 1.607
                Case 4
                    C_fan = FunzioniPerAlgoritmi.Flow / 1.5830967040637491
            End Select

            ' DP and DPAC are converted the same way: selections 0 to 2 keep the entered values,
            ' and selections 3 and 4 divide both by a fixed factor. An unlisted selection leaves
            ' both Clz_e and Clz_g at 0.
            Select Case FunzioniPerAlgoritmi.preseserc

                Case 0, 1, 2
                    Clz_e = FunzioniPerAlgoritmi.DP
                    Clz_g = FunzioniPerAlgoritmi.DPAC
                Case 3
                    Clz_e = FunzioniPerAlgoritmi.DP / 6.89476
                    Clz_g = FunzioniPerAlgoritmi.DPAC / 6.89476
                Case 4
                    Clz_e = FunzioniPerAlgoritmi.DP / 0.133322
                    Clz_g = FunzioniPerAlgoritmi.DPAC / 0.133322
            End Select

            ' Temp_Raffr and Temp_Raffr_Min record which unit is in use (0 for °C, 1 for °F), and
            ' the ambient values are converted to match. A unit string other than these two leaves
            ' the flags unchanged and the temperatures at 0.
            Select Case Variabili_Pubbliche.UnitàTemperatura
                Case "°C"
                    FunzioniPerAlgoritmi.Temp_Raffr = 0
                    Stemp_amb = MYCHILLER.TemperaturaAmbiente
                Case "°F"
                    FunzioniPerAlgoritmi.Temp_Raffr = 1
                    Stemp_amb = Converti_C_F(MYCHILLER.TemperaturaAmbiente)
            End Select
            Select Case Variabili_Pubbliche.UnitàTemperatura
                Case "°C"
                    FunzioniPerAlgoritmi.Temp_Raffr_Min = 0
                    Stemp_amb_m = Variabili_Pubbliche.TemperaturaAmbiente_minima
                Case "°F"
                    FunzioniPerAlgoritmi.Temp_Raffr_Min = 1
                    Stemp_amb_m = Converti_C_F(Variabili_Pubbliche.TemperaturaAmbiente_minima)
            End Select

            ' Of these two outlet values, only S_usc_g (from TUSAC) is written into the record, as
            ' column 35.
            If Variabili_Pubbliche.UnitàTemperatura = "°C" Then S_usc = FunzioniPerAlgoritmi.TUS _
            Else S_usc = Converti_C_F(FunzioniPerAlgoritmi.TUS)

            If Variabili_Pubbliche.UnitàTemperatura = "°C" Then S_usc_g = FunzioniPerAlgoritmi.TUSAC _
                          Else S_usc_g = Converti_C_F(FunzioniPerAlgoritmi.TUSAC)



            ' Called with the current model index and the centrifugal pressure before the record
            ' is filled. Alfa column 6 then reads Portata_aria_centrifughi, but only when AIR and
            ' CENTRIFUGAL are both 1.
            PORTATE_ARIA_CENTRIFUGHI(Variabili_Pubbliche.MYCHILLER.indice, Variabili_Pubbliche.PREV_CENTRIFUGHI_PASCAL)

            With MYCHILLER

                ' Glycol offset from the leaving water temperature, applied only when TOUTC is 5
                ' or below. It falls linearly and reaches 0 at 5: TOUTC = 2 gives -16/3 + 40/3 =
                ' 8, and TOUTC = -1 gives 16.
                If TOUTC <= 5 Then Offset_Temperatura_Min_Glycole = (-8.0 / 3.0) * TOUTC + 40.0 / 3.0 'HO MODIFICATO IL 9/3/09
                ' Glycol offset from the ambient temperature, applied only below 0: TAMB = -10
                ' gives -3.67 + 27.333 + 1.3334 ≈ 25. The next test replaces this value with the
                ' same curve evaluated at TAMB_minima when that temperature is colder.
                If TAMB < 0 Then Offset_Temperatura_Max_Glycole = -0.0367 * TAMB ^ 2 - 2.7333 * TAMB + 1.3334
                 ' MODIFICATO AL 28/08/2011 PER VALUTARE IL CASO IN CUI LA MINIMA TEMPERATURA AMBIENTE SIA IMPOSTATA UGUALE A 0 O MINORE (VELOCE)
                If TAMB_minima < 0 And TAMB_minima < TAMB Then Offset_Temperatura_Max_Glycole = -0.0367 * TAMB_minima ^ 2 - 2.7333 * TAMB_minima + 1.3334

                ' The larger of the two offsets wins; for example, 8 from water and 25 from
                ' ambient stores 25. When both offsets are 0, the percentage is 0.
                If Offset_Temperatura_Min_Glycole > Offset_Temperatura_Max_Glycole Then .PercentualeDiGlicole = Offset_Temperatura_Min_Glycole _
                Else .PercentualeDiGlicole = Offset_Temperatura_Max_Glycole

                ' Row g of Alfa is the stored record for this candidate. Its column order is fixed
                ' at 0 to 42, and SCALA copies whole rows, so adding a field means widening LL and
                ' every 0 To 42 loop.
                Alfa(g, 0) = .Modello : Alfa(g, 1) = C_fan : Alfa(g, 2) = .TemperaturaAmbienteMin : Alfa(g, 3) = .TempIngressoAcqua : Alfa(g, 4) = Variabili_Pubbliche.TINEV_m

                ' A column that doesn't apply to the current configuration gets the lingue.NT_USED
                ' marker instead of a number.
                If FunzioniPerAlgoritmi.AIR = 1 And Variabili_Pubbliche.CENTRIFUGAL = 1 Then Alfa(g, 6) = Variabili_Pubbliche.Portata_aria_centrifughi _
                Else Alfa(g, 6) = lingue.NT_USED

                ' Columns 14 and 23 both hold AlimentazioneElettrica, and columns 28 and 33 both
                ' hold Gamma.
                Alfa(g, 7) = .TipoDiPompa : Alfa(g, 8) = .FluidoRaffreddamentoAlCondensatore : Alfa(g, 9) = .TemperaturaAmbiente : Alfa(g, 10) = FunzioniPerAlgoritmi.Pot_ass_compress_kW : Alfa(g, 11) = .PercentualeDiGlicole : Alfa(g, 12) = Potenza_Immessa : Alfa(g, 13) = Variabili_Pubbliche.Portata_Immessa
                Alfa(g, 14) = .AlimentazioneElettrica : Alfa(g, 15) = Variabili_Pubbliche.Flow_m3_h : Alfa(g, 16) = Perdite : Alfa(g, 17) = .NumeroCompressori : Alfa(g, 18) = Clz_e : Alfa(g, 19) = TOUT
                Alfa(g, 20) = .LivelloPressioneAcustica : Alfa(g, 21) = .NumeroCircuiti : Alfa(g, 22) = REFRIGERANTE : Alfa(g, 23) = .AlimentazioneElettrica
                Alfa(g, 24) = .Peso : Alfa(g, 25) = .Altezza : Alfa(g, 26) = .Larghezza : Alfa(g, 27) = .Profondità
                Alfa(g, 28) = .Gamma : Alfa(g, 29) = .AttacchiAcqua : Alfa(g, 30) = .CapacitàSerbatoio : Alfa(g, 31) = Variabili_Pubbliche.CENTRIFUGAL

                Alfa(g, 32) = .PrevalenzaPompa : Alfa(g, 33) = .Gamma : Alfa(g, 34) = Resa_frig_compress_kW : Alfa(g, 35) = S_usc_g : Alfa(g, 36) = .indice

                ' In a single-line If, every statement after Then belongs to Then and every one
                ' after Else belongs to Else. So when AIR = 0, columns 5 and 37 to 40 are all
                ' filled from the condenser data; otherwise all five are set to NT_USED.
                If AIR = 0 Then Alfa(g, 37) = WH2O : Alfa(g, 38) = Clz_g : Alfa(g, 39) = TC : Alfa(g, 40) = .TempAcquaIngressoCondensatore : Alfa(g, 5) = .FoulingFactor _
                Else Alfa(g, 37) = NT_USED : Alfa(g, 38) = NT_USED : Alfa(g, 39) = NT_USED : Alfa(g, 40) = NT_USED : Alfa(g, 5) = NT_USED

                If FunzioniPerAlgoritmi.AIR = 1 And Variabili_Pubbliche.CENTRIFUGAL = 1 Then Alfa(g, 41) = Variabili_Pubbliche.PREV_CENTRIFUGHI_PASCAL Else Alfa(g, 41) = lingue.NT_USED

                Alfa(g, 42) = .PressioneDiProgetto

                ' The guard avoids dividing by zero. With no requested capacity, the previous
                ' deviation values are left as they were.
                If .ResaFrigoriferaRichiesta > 0 Then

                    ' Percentage deviation of the selected capacity from the requested one: a
                    ' request of 100 with ResaFrigorifera_kW of 110 gives +10, and 90 gives -10.
                    ' The absolute value below is 10 in both cases.
                    .scartoPotenza = (-.ResaFrigoriferaRichiesta + .ResaFrigorifera_kW) / .ResaFrigoriferaRichiesta * 100

                    .scartoPotenzaAssoluto = Math.Abs(.scartoPotenza)

                End If

            End With

            ' A new CHILLER is filled from MYCHILLER through UgualeA and added to MyListOfChiller.
            ' The list grows by one entry on every MEMO, including the one reached from SCALA, and
            ' is never trimmed here.
            Dim CHIL_1 As New CHILLER
            CHIL_1.UgualeA(MYCHILLER)
            MyListOfChiller.Add(CHIL_1)
            CHIL_1 = Nothing
            ' Writes each stored model name to the debug output; this has no effect on the
            ' selection.
            For Each CHIL_1 In MyListOfChiller
                Debug.Print(CHIL_1.Modello)
            Next

            ' Leaving here keeps a MEMO call from running on into the SCALA and CORRISPONDENZA
            ' tests.
            Exit Sub

        End If

        '----------------------

        If azione = "SCALA" Then

            Dim LLCC As Integer, IN_LL As Double, INi_LL As Integer, Iind_LL As Integer

            LLCC = 0
            IN_LL = 1000

            ' Clears slots 1 to 3 of the scratch copies left over from the previous SCALA call.
            For INi_LL = 1 To 3 : D_LL(INi_LL) = 0 : For Iind_LL = 0 To 42 : LL(INi_LL, Iind_LL) = 0 : Next : Next INi_LL

            ' Finds p, the slot with the lowest DF_fin, starting the comparison from 1000; on a
            ' tie the first slot is kept. If every DF_fin is 1000 or more, p stays 0 and no slot
            ' is dropped.
            For INi_LL = 1 To 3

                If DF_fin(INi_LL) < IN_LL Then IN_LL = DF_fin(INi_LL) : p = INi_LL

            Next

            ' Copies the two kept slots, in their original order, into scratch rows 1 and 2; for
            ' example, DF_fin = 5, 2, 8 drops slot 2 and keeps 5 then 8. With p = 0 all three rows
            ' are copied, and the third is overwritten afterwards.
            For g = 1 To 3
                If g <> p Then

                    LLCC = LLCC + 1 : D_LL(LLCC) = DF_fin(g)
                    For Iind_LL = 0 To 42 : LL(LLCC, Iind_LL) = Alfa(g, Iind_LL) : Next

                End If
            Next


            ' Writes the two survivors back into slots 1 and 2 of DF_fin and Alfa, leaving slot 3
            ' free.
            For INi_LL = 1 To 2
                DF_fin(INi_LL) = D_LL(INi_LL)
                For Iind_LL = 0 To 42 : Alfa(INi_LL, Iind_LL) = LL(INi_LL, Iind_LL) : Next
            Next
            ' The new candidate's DF takes slot 3, and control then rejoins the MEMO code to fill
            ' row 3 of Alfa. The lowest of the previous three is always replaced by the new
            ' candidate, whatever the new candidate's DF.
            DF_fin(3) = DF(Iterazione)
            g = 3
            ' azione is passed ByVal, so this change affects only the current call.
            azione = "MEMO"
            GoTo Ripeti

        End If

        '-----------------

        If azione = "CORRISPONDENZA" Then

            ' indice starts at 0 before the tables are read, so an Iterazione outside the matching
            ' table leaves indice at 0. In that case Gamma, Modello and ID keep whatever values
            ' they already had, and the lookup below runs with that earlier ID.
            With MYCHILLER

                'COMPRESSI/RIDONDANTE

                'CORREZIONE DELLE POMPE DEL 15 FEBBRAIO 2011!!!!


                .indice = 0 : indice = 0

                ' The table is chosen by the form options: 60 Hz with water uses 18 entries, oil
                ' alone uses 8, and any other case uses 23. The first 8 entries of the first and
                ' last tables are the same ICEPW models and IDs. From entry 9 on they differ in
                ' model names and IDs, and only the last table has entries 19 to 23.
                If (HERTZ60 And rb_Water.Checked) Then

                    ' Each case sets the model's indice, its range (Gamma), its name, and the ID
                    ' used for the database lookup below.
                    Select Case Iterazione

                        Case 1

                            .indice = 2 : indice = 2

                            .Gamma = "ICEPW"
                            .Modello = "ICEP 002 - W"

                            .ID = 63

                        Case 2
                            .indice = 3 : indice = 3
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 003 - W"

                            .ID = 64

                        Case 3
                            .indice = 5 : indice = 5
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 005 - W"

                            .ID = 65

                        Case 4
                            .indice = 6 : indice = 6
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 007 - W"

                            .ID = 66

                        Case 5
                            .indice = 10 : indice = 10
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 010 - W"

                            .ID = 67

                        Case 6
                            .indice = 14 : indice = 14
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 014 - W"

                            .ID = 68

                        Case 7
                            .indice = 20 : indice = 20
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 020 - W"

                            .ID = 69

                        Case 8
                            .indice = 24 : indice = 24
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 024 - W"

                            .ID = 70

                        Case 9
                            .indice = 29 : indice = 29
                            .Gamma = "ICE"
                            .Modello = "PCW080"

                            .ID = 53

                        Case 10
                            .indice = 39 : indice = 39
                            .Gamma = "ICE"
                            .Modello = "PCW110"

                            .ID = 54

                        Case 11
                            .indice = 46 : indice = 46
                            .Gamma = "ICE"
                            .Modello = "PCW130"

                            .ID = 55

                        Case 12
                            .indice = 57 : indice = 57
                            .Gamma = "ICE"
                            .Modello = "PCW160"

                            .ID = 56

                        Case 13
                            .indice = 76 : indice = 76
                            .Gamma = "ICE"

                            .Modello = "PCW210"

                            .ID = 57

                        Case 14
                            .indice = 90 : indice = 90
                            .Gamma = "ICE"
                            .Modello = "PCW260"

                            .ID = 58

                        Case 15
                            .indice = 116 : indice = 116
                            .Gamma = "ICE"
                            .Modello = "PCW330"

                            .ID = 59

                        Case 16
                            .indice = 150 : indice = 150
                            .Gamma = "ICE"
                            .Modello = "PCW420"

                            .ID = 60

                        Case 17
                            .indice = 183 : indice = 183
                            .Gamma = "ICE"
                            .Modello = "PCW510"

                            .ID = 61

                        Case 18
                            .indice = 230 : indice = 230
                            .Gamma = "ICE"

                            .Modello = "PCW650"

                            .ID = 62

                    End Select

                ElseIf rb_Oil.Checked Then

                    ' The oil table lists eight ICEP models, with IDs 3 to 10.
                    Select Case Iterazione

                        Case 1

                            .indice = 2 : indice = 2

                            .Gamma = "ICEP"
                            .Modello = "ICEP 002 - O"

                            .ID = 3

                        Case 2

                            .indice = 3 : indice = 3
                            .Gamma = "ICEP"
                            .Modello = "ICEP 003 - O"

                            .ID = 4

                        Case 3

                            .indice = 5 : indice = 5
                            .Gamma = "ICEP"
                            .Modello = "ICEP 005 - O"

                            .ID = 5

                        Case 4

                            .indice = 6 : indice = 6
                            .Gamma = "ICEP"
                            .Modello = "ICEP 007 - O"

                            .ID = 6

                        Case 5

                            .indice = 10 : indice = 10
                            .Gamma = "ICEP"
                            .Modello = "ICEP 010 - O"

                            .ID = 7

                        Case 6

                            .indice = 14 : indice = 14
                            .Gamma = "ICEP"
                            .Modello = "ICEP 014 - O"

                            .ID = 8

                        Case 7

                            .indice = 20 : indice = 20
                            .Gamma = "ICEP"
                            .Modello = "ICEP 020 - O"

                            .ID = 9

                        Case 8

                            .indice = 24 : indice = 24
                            .Gamma = "ICEP"
                            .Modello = "ICEP 024 - O"

                            .ID = 10

                    End Select
                Else

                    ' This table is used when neither earlier condition holds. Entries 21 to 23
                    ' reuse the indice values 76, 90 and 116 from entries 13 to 15, but with the
                    ' HLS range and different IDs.
                    Select Case Iterazione


                        Case 1

                            .indice = 2 : indice = 2

                            .Gamma = "ICEPW"
                            .Modello = "ICEP 002 - W"

                            .ID = 63

                        Case 2

                            .indice = 3 : indice = 3
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 003 - W"

                            .ID = 64

                        Case 3

                            .indice = 5 : indice = 5
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 005 - W"

                            .ID = 65

                        Case 4

                            .indice = 6 : indice = 6
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 007 - W"

                            .ID = 66

                        Case 5

                            .indice = 10 : indice = 10
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 010 - W"

                            .ID = 67

                        Case 6

                            .indice = 14 : indice = 14
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 014 - W"

                            .ID = 68

                        Case 7

                            .indice = 20 : indice = 20
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 020 - W"

                            .ID = 69

                        Case 8

                            .indice = 24 : indice = 24
                            .Gamma = "ICEPW"
                            .Modello = "ICEP 024 - W"

                            .ID = 70

                        Case 9

                            .indice = 29 : indice = 29
                            .Gamma = "ICE"
                            .Modello = "ICE 029"

                            .ID = 17

                        Case 10

                            .indice = 39 : indice = 39
                            .Gamma = "ICE"
                            .Modello = "ICE 039"

                            .ID = 18

                        Case 11

                            .indice = 46 : indice = 46
                            .Gamma = "ICE"
                            .Modello = "ICE 046"

                            .ID = 19

                        Case 12

                            .indice = 57 : indice = 57
                            .Gamma = "ICE"
                            .Modello = "ICE 057"

                            .ID = 20

                        Case 13

                            .indice = 76 : indice = 76
                            .Gamma = "ICE"

                            .Modello = "ICE 076"

                            .ID = 21

                        Case 14

                            .indice = 90 : indice = 90
                            .Gamma = "ICE"
                            .Modello = "ICE 090"

                            .ID = 22

                        Case 15

                            .indice = 116 : indice = 116
                            .Gamma = "ICE"
                            .Modello = "ICE 116"

                            .ID = 23

                        Case 16

                            .indice = 150 : indice = 150
                            .Gamma = "ICE"
                            .Modello = "ICE 150"

                            .ID = 24

                        Case 17

                            .indice = 183 : indice = 183
                            .Gamma = "ICE"
                            .Modello = "ICE 183"

                            .ID = 25

                        Case 18

                            .indice = 230 : indice = 230
                            .Gamma = "ICE"
                            .Modello = "ICE 230"

                            .ID = 26

                        Case 19

                            .indice = 310 : indice = 310
                            .Gamma = "ICE"
                            .Modello = "ICE 310"

                            .ID = 27

                        Case 20

                            .indice = 360 : indice = 360
                            .Gamma = "ICE"
                            .Modello = "ICE 360"

                            .ID = 28

                        Case 21

                            .indice = 76 : indice = 76
                            .Gamma = "HLS"
                            .Modello = "HLS 076"

                            .ID = 44


                        Case 22

                            .indice = 90 : indice = 90
                            .Gamma = "HLS"
                            .Modello = "HLS 090"

                            .ID = 45


                        Case 23

                            .indice = 116 : indice = 116
                            .Gamma = "HLS"
                            .Modello = "HLS 116"

                            .ID = 46


                    End Select

                End If

            End With

            '------------

            Dim Adattamento As New ChillerDataSetTableAdapters.tblPage1_chillerTableAdapter

            ' Using disposes of the table adapter when the block ends, including when an exception
            ' is thrown.
            Using Adattamento

                ' GetDataByID returns the rows for MYCHILLER.ID, and only the first row is read.
                Dim dtbl_tabella As ChillerDataSet.tblPage1_chillerDataTable = Adattamento.GetDataByID(MYCHILLER.ID)

                With MYCHILLER
                ' When no row exists for the ID, T_amb_minima and T_WOut_minima keep their
                ' previous values.
                If Not IsNothing(dtbl_tabella) AndAlso dtbl_tabella.Rows.Count > 0 Then

                        ' The A columns are set first as the default, and the condenser option
                        ' below may replace them. Centrifugal fans read the C columns and water
                        ' condensing reads the W columns; axial fans and any other case read the A
                        ' columns.
                        .T_amb_minima = dtbl_tabella(0).tAmbMin_A
                        .T_WOut_minima = dtbl_tabella(0).tWaterOutMin_A

                        If optVentilatoriAssiali.Checked = True Then

                            .T_amb_minima = dtbl_tabella(0).tAmbMin_A
                            .T_WOut_minima = dtbl_tabella(0).tWaterOutMin_A

                        ElseIf optVentilatoriCentrifughi.Checked = True Then

                            .T_amb_minima = dtbl_tabella(0).tAmbMin_C
                            .T_WOut_minima = dtbl_tabella(0).tWaterOutMin_C

                        ElseIf OptCondensazioneAcqua.Checked Then

                            .T_amb_minima = dtbl_tabella(0).tAmbMin_W
                            .T_WOut_minima = dtbl_tabella(0).tWaterOutMin_W

                        Else

                            .T_amb_minima = dtbl_tabella(0).tAmbMin_A
                            .T_WOut_minima = dtbl_tabella(0).tWaterOutMin_A

                        End If

                End If

            End With


            End Using

        End If

    End Sub

End Class
