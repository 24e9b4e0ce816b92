Partial Module ICE


    ''' <summary>
    ''' Fills MYCHILLER with the catalogue data of one model size: supply, dimensions, weight, fan
    ''' count, water connection, tank capacity, protection class and design pressure. IndiceModello
    ''' must equal one of the sizes listed in the cases. Any other value matches no case, so every
    ''' field except the design pressure keeps whatever an earlier call left there.
    ''' </summary>
    Public Sub CaratteristicheICE(IndiceModello)

        ' Nothing is returned; the result is written straight into MYCHILLER and callers read it
        ' from there.
        With MYCHILLER
            ' Every case sets its data as fixed literals with no lookup. A new size needs a
            ' complete case of its own, because a size without one silently keeps the previous
            ' model's values.
            Select Case IndiceModello
                Case 3
                    ' HERTZ50 equal to 1 selects the 50 Hz supply. Any other value, not only 0,
                    ' gives the 60 Hz string, and the last field of the supply string follows that
                    ' choice.
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "230/1/50"
                    Else
                        .AlimentazioneElettrica = "230/1/60"
                    End If
                    ' Only "IT" and "UK" are handled. For any other Units value, dimensions and
                    ' weight are not written and keep the previous model's values, while supply,
                    ' fans, connection, tank and protection class still change.
                    If Units = "IT" Then
                        ' Metric and imperial values are typed in separately rather than converted
                        ' from each other. Changing a dimension or weight for one unit system
                        ' means changing the matching line for the other by hand.
                        .Larghezza = CDbl("750")
                        .Altezza = CDbl("800")
                        .Profondità = CDbl("530")
                        .Peso = CDbl("105")
                    ElseIf Units = "UK" Then
                        ' The "UK" figures are the "IT" ones in inches and pounds. For example,
                        ' 750 mm / 25.4 = 29.53 in, 800 / 25.4 = 31.49 in, 530 / 25.4 = 20.86 in
                        ' and 105 kg × 2.2046 = 231.5 lb. Val reads these strings with "." as
                        ' the decimal separator, whatever the current culture.
                        .Larghezza = Val("29.53")
                        .Altezza = Val("31.49")
                        .Profondità = Val("20.86")
                        .Peso = Val("231.5")
                    End If
                    .NumeroDiVentilatori = 1
                    ' The inch mark is two apostrophes inside the string. The leading and trailing
                    ' spaces are part of the stored value, so code comparing or printing it sees
                    ' them too.
                    .AttacchiAcqua = " 1'' "
                    .CapacitàSerbatoio = CDbl("25")
                    .ClasseProtezioneElettrica = "IP33"
                Case 5
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "230/1/50"
                    Else
                        .AlimentazioneElettrica = "230/1/60"
                    End If
                    If Units = "IT" Then
                        .Larghezza = CDbl("750")
                        .Altezza = CDbl("800")
                        .Profondità = CDbl("530")
                        .Peso = CDbl("110")
                    ElseIf Units = "UK" Then
                        .Larghezza = Val("29.53")
                        .Altezza = Val("31.49")
                        .Profondità = Val("20.86")
                        .Peso = Val("242.5")
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' "
                    .CapacitàSerbatoio = CDbl("25")
                    .ClasseProtezioneElettrica = "IP33"
                Case 7
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Larghezza = CDbl("534")
                        .Altezza = CDbl("1228")
                        .Profondità = CDbl("980")
                        .Peso = CDbl("170")
                    ElseIf Units = "UK" Then
                        .Larghezza = Val("21.02")
                        .Altezza = Val("48.35")
                        .Profondità = Val("38.58")
                        ' 170 kg × 2.2046 = 374.78 lb; the depth is 980 mm / 25.4 = 38.58 in.
                        .Peso = Val("374.78")
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' "
                    .CapacitàSerbatoio = CDbl("45")
                    .ClasseProtezioneElettrica = "IP44"
                Case 10
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Larghezza = CDbl("534")
                        .Altezza = CDbl("1228")
                        .Profondità = CDbl("980")
                        .Peso = CDbl("180")
                    ElseIf Units = "UK" Then
                        .Larghezza = Val("21.02")
                        .Altezza = Val("48.35")
                        .Profondità = Val("38.58")
                        .Peso = Val("396.83")
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' "
                    .CapacitàSerbatoio = CDbl("45")
                    .ClasseProtezioneElettrica = "IP44"
                Case 15
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        ' From this size on, depth is set before width and height, and the two
                        ' unit checks are separate If blocks. This gives the same result as the
                        ' ElseIf form above, since Units holds only one value at a time.
                        .Profondità = CDbl("1122")
                        .Larghezza = CDbl("730")
                        .Altezza = CDbl("1358")
                        .Peso = CDbl("250")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("44.17")
                        .Larghezza = Val("28.74")
                        .Altezza = Val("53.46")
                        .Peso = Val("551.1")
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' 1/4 "
                    .CapacitàSerbatoio = CDbl("120")
                    .ClasseProtezioneElettrica = "IP54"
                Case 22
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = CDbl("1122")
                        .Larghezza = CDbl("730")
                        .Altezza = CDbl("1358")
                        .Peso = CDbl("270")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("44.17")
                        .Larghezza = Val("28.74")
                        .Altezza = Val("53.46")
                        .Peso = Val("595.2")
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' 1/4 "
                    .CapacitàSerbatoio = CDbl("120")
                    .ClasseProtezioneElettrica = "IP54"
                Case 29
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        ' Imperial values here are kept to one decimal: 1206 mm / 25.4 = 47.48 in,
                        ' stored as 47.5, and 250 kg × 2.2046 = 551.1 lb.
                        .Profondità = CDbl("1206")
                        .Larghezza = CDbl("756")
                        .Altezza = CDbl("1405")
                        .Peso = CDbl("250")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("47.5")
                        .Larghezza = Val("29.7")
                        .Altezza = Val("55.3")
                        .Peso = Val("551.1")
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = CDbl("180")
                    .ClasseProtezioneElettrica = "IP54"
                Case 39
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = CDbl("1956")
                        .Larghezza = CDbl("856")
                        .Altezza = CDbl("1680")
                        .Peso = CDbl("450")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("77.0")
                        .Larghezza = Val("33.7")
                        .Altezza = Val("66.1")
                        .Peso = CDbl("992")
                    End If
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = CDbl("180")
                    .ClasseProtezioneElettrica = "IP54"
                Case 46
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = CDbl("1956")
                        .Larghezza = CDbl("856")
                        .Altezza = CDbl("1680")
                        .Peso = CDbl("470")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("77.0")
                        .Larghezza = Val("33.7")
                        .Altezza = Val("66.1")
                        .Peso = CDbl("1036")
                    End If
                    .NumeroDiVentilatori = 1
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = CDbl("250")
                    .ClasseProtezioneElettrica = "IP54"
                Case 57
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If

                    If Units = "IT" Then
                        .Profondità = CDbl("1956")
                        .Larghezza = CDbl("856")
                        .Altezza = CDbl("1680")
                        .Peso = CDbl("510")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("77.0")
                        .Larghezza = Val("33.7")
                        .Altezza = Val("66.1")
                        .Peso = CDbl("1124")
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 1'' 1/2 "
                    .CapacitàSerbatoio = CDbl("300")
                    .ClasseProtezioneElettrica = "IP54"
                Case 76
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If

                    If Units = "IT" Then
                        .Profondità = CDbl("2200")
                        .Larghezza = CDbl("898")
                        .Altezza = CDbl("1954")
                        .Peso = CDbl("800")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("86.6")
                        .Larghezza = Val("35.35")
                        .Altezza = Val("76.93")
                        .Peso = Val("1763.7")
                    End If
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 2'' "
                    .CapacitàSerbatoio = CDbl("500")
                    .ClasseProtezioneElettrica = "IP54"
                Case 90
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = CDbl("2200")
                        .Larghezza = CDbl("898")
                        .Altezza = CDbl("1954")
                        .Peso = CDbl("900")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("86.6")
                        .Larghezza = Val("35.35")
                        .Altezza = Val("76.93")
                        .Peso = Val("1984.2")
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 2'' "
                    .CapacitàSerbatoio = CDbl("500")
                    .ClasseProtezioneElettrica = "IP54"
                Case 116
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If

                    If Units = "IT" Then
                        .Profondità = CDbl("2200")
                        .Larghezza = CDbl("898")
                        .Altezza = CDbl("1954")
                        .Peso = CDbl("1000")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("86.6")
                        .Larghezza = Val("35.35")
                        .Altezza = Val("76.93")
                        .Peso = Val("2204.6")
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 2'' "
                    .CapacitàSerbatoio = CDbl("550")
                    .ClasseProtezioneElettrica = "IP54"
                Case 150
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = CDbl("3000")
                        .Larghezza = CDbl("1290")
                        .Altezza = CDbl("2272")
                        .Peso = CDbl("1500")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("118.1")
                        .Larghezza = Val("50.79")
                        .Altezza = Val("89.45")
                        ' 1500 kg × 2.2046 = 3307 lb, and the depth is 3000 mm / 25.4 = 118.1 in.
                        .Peso = CDbl("3307")
                    End If
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 2'' 1/2 "
                    .CapacitàSerbatoio = CDbl("1000")
                    .ClasseProtezioneElettrica = "IP54"
                Case 183
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If
                    If Units = "IT" Then
                        .Profondità = CDbl("3000")
                        .Larghezza = CDbl("1290")
                        .Altezza = CDbl("2272")
                        .Peso = CDbl("1800")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("118.1")
                        .Larghezza = Val("50.79")
                        .Altezza = Val("89.45")
                        .Peso = Val("3968.3")
                    End If
                    .NumeroDiVentilatori = 2
                    .AttacchiAcqua = " 2'' 1/2 "
                    .CapacitàSerbatoio = CDbl("1000")
                    .ClasseProtezioneElettrica = "IP54"
                Case 230
                    If FunzioniPerAlgoritmi.HERTZ50 = 1 Then
                        .AlimentazioneElettrica = "400/3/50"
                    Else
                        .AlimentazioneElettrica = "460/3/60"
                    End If

                    If Units = "IT" Then
                        .Profondità = CDbl("3270")
                        .Larghezza = CDbl("1290")
                        .Altezza = CDbl("2272")
                        .Peso = CDbl("2100")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("128.74")
                        .Larghezza = Val("50.79")
                        .Altezza = Val("89.45")
                        .Peso = CDbl("4630")
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 2'' 1/2 "
                    .CapacitàSerbatoio = CDbl("1000")
                    .ClasseProtezioneElettrica = "IP54"
                Case 310
                    ' Sizes 310 and 360 ignore HERTZ50 and always get "400/3/50", even when the 60
                    ' Hz supply is selected for every other size.
                    .AlimentazioneElettrica = "400/3/50"
                    If Units = "IT" Then
                        .Profondità = CDbl("4210")
                        .Larghezza = CDbl("1510")
                        .Altezza = CDbl("2238")
                        .Peso = CDbl("2900")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("165.75")
                        .Larghezza = Val("59.45")
                        .Altezza = Val("88.11")
                        .Peso = CDbl("6394")
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 4'' "
                    .CapacitàSerbatoio = CDbl("400")
                    .ClasseProtezioneElettrica = "IP54"
                Case 360
                    .AlimentazioneElettrica = "400/3/50"
                    If Units = "IT" Then
                        .Profondità = CDbl("4210")
                        .Larghezza = CDbl("1510")
                        .Altezza = CDbl("2238")
                        .Peso = CDbl("3100")
                    End If
                    If Units = "UK" Then
                        .Profondità = Val("165.75")
                        .Larghezza = Val("59.45")
                        .Altezza = Val("88.11")
                        .Peso = CDbl("6834")
                    End If
                    .NumeroDiVentilatori = 3
                    .AttacchiAcqua = " 4'' "
                    .CapacitàSerbatoio = CDbl("400")
                    .ClasseProtezioneElettrica = "IP54"
            End Select
            ' This runs after the Select on every call, so the design pressure is 6 for all sizes.
            ' It is written even when IndiceModello matched no case.
            .PressioneDiProgetto = CDbl("6")
        End With

    End Sub


End Module
