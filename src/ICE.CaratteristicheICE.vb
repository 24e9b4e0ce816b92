' Fills the shared MYCHILLER record with the fixed data of one unit size: supply text, outer
' dimensions and weight, fan count, water connection, tank capacity, protection class and design
' pressure. CaratteristicheICE matches IndiceModello against a list of discrete sizes. Inside the
' matching block it reads two pieces of module-level state. FunzioniPerAlgoritmi.HERTZ50 chooses
' between the 50 and 60 Hz supply text, and Units chooses between metric and inch/pound figures.
' The sub only writes fields and never clears them, so any field a branch skips keeps its earlier
' value. HERTZ50 and Units must be set before the call for the result to match them.
Partial Module ICE


    ''' <summary>
    ''' IndiceModello has no As clause, so it is typed Object and compared against the integer Case
    ''' labels. Only the eighteen listed sizes, from 3 to 360, match. Any other value skips the
    ''' whole Select, and only the design pressure is written.
    ''' </summary>
    Public Sub CaratteristicheICE(IndiceModello)

        ' Every dotted name inside this block refers to MYCHILLER, so each assignment below lands
        ' on that one shared record.
        With MYCHILLER
            Select Case IndiceModello
                Case 3
                    ' HERTZ50 = 1 is the only value that selects the 50 Hz text; 0 or any other
                    ' value falls through to the 60 Hz one. For these single-phase sizes the
                    ' voltage stays 230 at both frequencies.
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "230/1/50"
                    Else
                        .AlimentazioneElettrica = "230/1/60"
                    End If
                    ' Units is compared only with "IT" and "UK". Any other value leaves Larghezza,
                    ' Altezza, Profondità and Peso holding whatever an earlier call stored.
                    If Units = "IT" Then
                        .Larghezza = 750
                        .Altezza = 800
                        .Profondità = 530
                        .Peso = 105
                    ElseIf Units = "UK" Then
                        ' The "UK" figures are the "IT" ones in inches and pounds. For example,
                        ' 750 mm / 25.4 = 29.53 in, 800 / 25.4 = 31.49 in, 530 / 25.4 = 20.86 in
                        ' and 105 kg × 2.2046 = 231.5 lb.
                        .Larghezza = 29.53
                        .Altezza = 31.49
                        .Profondità = 20.86
                        .Peso = 231.5
                    End If
                    ' Fans, connection, tank and protection class depend on neither Units nor
                    ' frequency, so they are assigned once after the unit branch.
                    .NumeroDiVentilatori = 1
                    ' The padding spaces are part of the stored text. Inside a VB string literal
                    ' two apostrophes are ordinary characters, not an escape, so the value is 1''
                    ' between blanks.
                    .AttacchiAcqua = " 1'' "
                    .CapacitàSerbatoio = 25
                    ' Protection class is plain text: IP33 for sizes 3 and 5, IP44 for sizes 7 and
                    ' 10, and IP54 from size 15 upward.
                    .ClasseProtezioneElettrica = "IP33"
                ' Size 5 reuses the cabinet of size 3 and differs only in weight, where 110 kg ×
                ' 2.2046 = 242.5 lb.
                Case 5
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "230/1/50"
                    Else
                        .AlimentazioneElettrica = "230/1/60"
                    End If
                    If Units = "IT" Then
                        .Larghezza = 750
                        .Altezza = 800
                        .Profondità = 530
                        .Peso = 110
                    ElseIf Units = "UK" Then
                        .Larghezza = 29.53
                        .Altezza = 31.49
                        .Profondità = 20.86
                        .Peso = 242.5
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' "
                    .CapacitàSerbatoio = 25
                    .ClasseProtezioneElettrica = "IP33"
                ' Sizes 7 and 10 are the first three-phase units. Here the voltage changes with
                ' the frequency: 400/3/50 when HERTZ50 = 1, otherwise 460/3/60.
                Case 7
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Larghezza = 534
                        .Altezza = 1228
                        .Profondità = 980
                        .Peso = 170
                    ElseIf Units = "UK" Then
                        ' These use the same conversion as the existing comment: 534 / 25.4 =
                        ' 21.02, 1228 / 25.4 = 48.35, 980 / 25.4 = 38.58 and 170 × 2.2046 =
                        ' 374.78.
                        .Larghezza = 21.02
                        .Altezza = 48.35
                        .Profondità = 38.58
                        .Peso = 374.78
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' "
                    .CapacitàSerbatoio = 45
                    .ClasseProtezioneElettrica = "IP44"
                Case 10
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Larghezza = 534
                        .Altezza = 1228
                        .Profondità = 980
                        .Peso = 180
                    ElseIf Units = "UK" Then
                        .Larghezza = 21.02
                        .Altezza = 48.35
                        .Profondità = 38.58
                        ' Only the weight differs from size 7, where 180 × 2.2046 = 396.83 lb.
                        .Peso = 396.83
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' "
                    .CapacitàSerbatoio = 45
                    .ClasseProtezioneElettrica = "IP44"
                Case 15
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    ' From this size on, the two unit branches are separate If blocks instead of
                    ' If/ElseIf. Units cannot equal both strings, so at most one block runs, and
                    ' the different order of the assignments has no effect.
                    If Units = "IT" Then
                        .Profondità = 1122
                        .Larghezza = 730
                        .Altezza = 1358
                        .Peso = 250
                    End If
                    If Units = "UK" Then
                        ' 1122 / 25.4 = 44.17, 730 / 25.4 = 28.74 and 1358 / 25.4 = 53.46. The
                        ' weight 250 × 2.2046 = 551.15 is kept as 551.1.
                        .Profondità = 44.17
                        .Larghezza = 28.74
                        .Altezza = 53.46
                        .Peso = 551.1
                    End If
                    .NumeroDiVentilatori = 1
                    ' Sizes 15 and 22 move up to the 1'' 1/4 connection and a tank of 120, against
                    ' 1'' and 45 for sizes 7 and 10.
                    .AttacchiAcqua = " 1'' 1/4 "
                    .CapacitàSerbatoio = 120
                    .ClasseProtezioneElettrica = "IP54"
                Case 22
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = 1122
                        .Larghezza = 730
                        .Altezza = 1358
                        .Peso = 270
                    End If
                    If Units = "UK" Then
                        .Profondità = 44.17
                        .Larghezza = 28.74
                        .Altezza = 53.46
                        ' Dimensions repeat size 15, and the weight is 270 × 2.2046 = 595.2 lb.
                        .Peso = 595.2
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' 1/4 "
                    .CapacitàSerbatoio = 120
                    .ClasseProtezioneElettrica = "IP54"
                Case 29
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = 1206
                        .Larghezza = 756
                        .Altezza = 1405
                        .Peso = 250
                    End If
                    If Units = "UK" Then
                        ' 1206 / 25.4 = 47.48 and 1405 / 25.4 = 55.31 are written to one decimal.
                        ' The weight is 250 kg, as in size 15, so its pound figure 551.1 is
                        ' repeated.
                        .Profondità = 47.5
                        .Larghezza = 29.7
                        .Altezza = 55.3
                        .Peso = 551.1
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = 180
                    .ClasseProtezioneElettrica = "IP54"
                ' Sizes 39, 46 and 57 share one cabinet, 1956 × 856 × 1680 in the IT branch. They
                ' differ in weight, fan count and tank capacity.
                Case 39
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = 1956
                        .Larghezza = 856
                        .Altezza = 1680
                        .Peso = 450
                    End If
                    If Units = "UK" Then
                        ' The figures are rounded: 1956 / 25.4 = 77.0, 856 / 25.4 = 33.7, 1680 /
                        ' 25.4 = 66.1 and 450 × 2.2046 = 992 lb.
                        .Profondità = 77.0
                        .Larghezza = 33.7
                        .Altezza = 66.1
                        .Peso = 992
                    End If
                    ' Fan count is a literal chosen per size and is not derived from the cabinet.
                    ' The three sizes sharing these dimensions set 2, 1 and 3 in turn.
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = 180
                    .ClasseProtezioneElettrica = "IP54"
                Case 46
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = 1956
                        .Larghezza = 856
                        .Altezza = 1680
                        .Peso = 470
                    End If
                    If Units = "UK" Then
                        .Profondità = 77.0
                        .Larghezza = 33.7
                        .Altezza = 66.1
                        ' 470 × 2.2046 = 1036.2, kept as 1036 lb.
                        .Peso = 1036
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = 250
                    .ClasseProtezioneElettrica = "IP54"
                Case 57
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If

                    If Units = "IT" Then
                        .Profondità = 1956
                        .Larghezza = 856
                        .Altezza = 1680
                        .Peso = 510
                    End If
                    If Units = "UK" Then
                        .Profondità = 77.0
                        .Larghezza = 33.7
                        .Altezza = 66.1
                        ' 510 × 2.2046 = 1124.3, kept as 1124 lb.
                        .Peso = 1124
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = 300
                    .ClasseProtezioneElettrica = "IP54"
                ' Sizes 76, 90 and 116 share the 2200 × 898 × 1954 cabinet and the 2'' connection.
                ' Weight, fans and tank vary among them.
                Case 76
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If

                    If Units = "IT" Then
                        .Profondità = 2200
                        .Larghezza = 898
                        .Altezza = 1954
                        .Peso = 800
                    End If
                    If Units = "UK" Then
                        ' 2200 / 25.4 = 86.61, 898 / 25.4 = 35.35, 1954 / 25.4 = 76.93 and 800 ×
                        ' 2.2046 = 1763.7 lb.
                        .Profondità = 86.6
                        .Larghezza = 35.35
                        .Altezza = 76.93
                        .Peso = 1763.7
                    End If
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 2'' "
                    .CapacitàSerbatoio = 500
                    .ClasseProtezioneElettrica = "IP54"
                Case 90
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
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
                    .CapacitàSerbatoio = 500
                    .ClasseProtezioneElettrica = "IP54"
                Case 116
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If

                    If Units = "IT" Then
                        .Profondità = 2200
                        .Larghezza = 898
                        .Altezza = 1954
                        .Peso = 1000
                    End If
                    If Units = "UK" Then
                        .Profondità = 86.6
                        .Larghezza = 35.35
                        .Altezza = 76.93
                        ' 1000 × 2.2046 = 2204.6 lb.
                        .Peso = 2204.6
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 2'' "
                    .CapacitàSerbatoio = 550
                    .ClasseProtezioneElettrica = "IP54"
                ' Sizes 150 and 183 share a 3000 × 1290 × 2272 cabinet. Size 230 keeps that width
                ' and height but is deeper.
                Case 150
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = 3000
                        .Larghezza = 1290
                        .Altezza = 2272
                        .Peso = 1500
                    End If
                    If Units = "UK" Then
                        ' 3000 / 25.4 = 118.11, kept as 118.1. 1290 / 25.4 = 50.79, 2272 / 25.4 =
                        ' 89.45, and 1500 × 2.2046 = 3306.9 is kept as 3307 lb.
                        .Profondità = 118.1
                        .Larghezza = 50.79
                        .Altezza = 89.45
                        .Peso = 3307
                    End If
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 2'' 1/2 "
                    .CapacitàSerbatoio = 1000
                    .ClasseProtezioneElettrica = "IP54"
                Case 183
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = 3000
                        .Larghezza = 1290
                        .Altezza = 2272
                        .Peso = 1800
                    End If
                    If Units = "UK" Then
                        .Profondità = 118.1
                        .Larghezza = 50.79
                        .Altezza = 89.45
                        ' 1800 × 2.2046 = 3968.3 lb.
                        .Peso = 3968.3
                    End If
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 2'' 1/2 "
                    .CapacitàSerbatoio = 1000
                    .ClasseProtezioneElettrica = "IP54"
                Case 230
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If

                    If Units = "IT" Then
                        .Profondità = 3270
                        .Larghezza = 1290
                        .Altezza = 2272
                        .Peso = 2100
                    End If
                    If Units = "UK" Then
                        ' 3270 / 25.4 = 128.74 in, and 2100 × 2.2046 = 4629.7 is kept as 4630 lb.
                        ' Width and height repeat size 183.
                        .Profondità = 128.74
                        .Larghezza = 50.79
                        .Altezza = 89.45
                        .Peso = 4630
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 2'' 1/2 "
                    .CapacitàSerbatoio = 1000
                    .ClasseProtezioneElettrica = "IP54"
                Case 310
                    ' Sizes 310 and 360 don't read HERTZ50, so they always report 400/3/50,
                    ' whatever the frequency setting.
                    .AlimentazioneElettrica = "400/3/50"
                    If Units = "IT" Then
                        .Profondità = 4210
                        .Larghezza = 1510
                        .Altezza = 2238
                        .Peso = 2900
                    End If
                    If Units = "UK" Then
                        ' 4210 / 25.4 = 165.75, 1510 / 25.4 = 59.45 and 2238 / 25.4 = 88.11.
                        .Profondità = 165.75
                        .Larghezza = 59.45
                        .Altezza = 88.11
                        .Peso = 6394
                    End If
                    .NumeroDiVentilatori = 3
                    ' The two largest sizes share the 4'' connection, a tank of 400 and the IP54
                    ' class.
                    .AttacchiAcqua = " 4'' "
                    .CapacitàSerbatoio = 400
                    .ClasseProtezioneElettrica = "IP54"
                Case 360
                    .AlimentazioneElettrica = "400/3/50"
                    If Units = "IT" Then
                        .Profondità = 4210
                        .Larghezza = 1510
                        .Altezza = 2238
                        .Peso = 3100
                    End If
                    If Units = "UK" Then
                        .Profondità = 165.75
                        .Larghezza = 59.45
                        .Altezza = 88.11
                        ' 3100 × 2.2046 = 6834.3, kept as 6834 lb. Every other field repeats size
                        ' 310.
                        .Peso = 6834
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 4'' "
                    .CapacitàSerbatoio = 400
                    .ClasseProtezioneElettrica = "IP54"
            End Select
            ' This sits after End Select, so every call writes 6 to PressioneDiProgetto, whatever
            ' the index and even when no Case matched.
            .PressioneDiProgetto = 6
        End With

    End Sub


End Module
