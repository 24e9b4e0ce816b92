' Derives the glycol share of a water-glycol circuit from outlet and ambient temperatures, then
' sizes flow, power and pressure loss. Everything works on shared module state and evaluates fluid
' properties at the mean of TINGC and TOUTC. Calcola_Portata refreshes
' MYCHILLER.PercentualeDiGlicole itself, while Calcola_Potenza and Calcola_Perdite_ICE_1Circuito
' read whatever value is already stored.
Imports HYPERCHILL_40.FunzioneInterpolazionePolinomiale
Imports HYPERCHILL_40.FunzLanrotec_Acqua
Imports HYPERCHILL_40.FunzioniPerAlgoritmi


Module FunzioniICEBERG

    Public Function TCongelamento(GLI As Object) As Double
        If GLI = 0 Then
            TCongelamento = 0
        Else
            ' For GLI = 10 this polynomial gives about -4.21.
            TCongelamento = -0.015575945 - 0.4374639 * (GLI) + 0.00033985 * (GLI) ^ 2 + 0.000149741 * (GLI) ^ 3 - 0.0000004011446 * (GLI) ^ 4
        End If

        ' Side effect: the result is also kept in the shared TINEV_m.
        TINEV_m = TCongelamento

        Return TCongelamento
    End Function

    Public Sub Calcola_Perdite_ICE_1Circuito()

        Call DPw_ICE(AlfaDp_ICE, (TINGC + TOUTC) / 2, MYCHILLER.PercentualeDiGlicole, FunzioniPerAlgoritmi.flowr, Sup_Front)

    End Sub
    Public Function Calcola_Portata() As Double

        Call Calcola_Percentuale_di_Glicole()

        ' Equal inlet and outlet temperatures would divide by zero, so zero is returned instead.
        If TINGC <> TOUTC Then
            Calcola_Portata = (Potenza_Immessa * 3600) / (CpAcquaGli((TINGC + TOUTC) / 2, MYCHILLER.PercentualeDiGlicole) * RoAcquaGli((TINGC + TOUTC) / 2, MYCHILLER.PercentualeDiGlicole) * (TINGC - TOUTC))
        Else
            Calcola_Portata = 0
        End If

    End Function
    Public Function Calcola_Potenza() As Double

        If TINGC <> TOUTC Then
            Calcola_Potenza = (Portata_Immessa / 3600) * CpAcquaGli((TINGC + TOUTC) / 2, MYCHILLER.PercentualeDiGlicole) * RoAcquaGli((TINGC + TOUTC) / 2, MYCHILLER.PercentualeDiGlicole) * (TINGC - TOUTC)
        Else
            Calcola_Potenza = 0
        End If


    End Function

    Public Sub Calcola_Percentuale_di_Glicole()

        Dim GLI_Antigelo As Double
        Dim GLI_Temp_Ambiente As Double

        ' Linear in TOUTC: 5 gives 0 and -1 gives 16; above 5 the value stays 0.
        If TOUTC <= 5 Then
            GLI_Antigelo = (-2.6666666666666665 * TOUTC + 13.333333333333334)
        End If


        If TAMB < 0 Then
            GLI_Temp_Ambiente = -2 * TAMB + 1.3334
        End If


        ' The colder of TAMB and TAMB_minima sets the value, e.g. -5 gives 11.3334.
        If TAMB_minima < 0 And TAMB_minima < TAMB Then
            GLI_Temp_Ambiente = -2 * TAMB_minima + 1.3334
        End If

        ' The larger of the two requirements is stored.
        If GLI_Antigelo > GLI_Temp_Ambiente Then
            MYCHILLER.PercentualeDiGlicole = GLI_Antigelo
        Else
            MYCHILLER.PercentualeDiGlicole = GLI_Temp_Ambiente

        End If

        If MYCHILLER.PercentualeDiGlicole Is Nothing Then
            MYCHILLER.PercentualeDiGlicole = 0
        End If

    End Sub

End Module
