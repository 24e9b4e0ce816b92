' Finds the condenser's cooling-water outlet temperature by searching for the value at which one
' condenser unit's transferable heat matches its share of the load, then derives the total water
' flow and the pressure drop.
Partial Module ICE
    Sub condensacqua(ByRef pcond As Double, ByRef WH2O As Double, ByRef DPAC As Double, ByRef TUSAC As Double)
        'con questa subroutine calcolo la temperatura di uscita dell'acqua nel condensatore ed anche la perdita di pressione
        Dim delta As Double, Wh2obp As Double, alfaibp As Double, ric As Double
        Dim ucond As Double, tuscita As Double

        delta = 0.1
        TUSAC = FunzioniPerAlgoritmi.TCC - 0.1
10:     WH2O = (pcond / Variabili_Pubbliche.NCond) / (TUSAC - FunzioniPerAlgoritmi.TAC) / 1000
        Variabili_Pubbliche.alfai = 3911 * (WH2O / Variabili_Pubbliche.C0) ^ 0.8
        ric = 1 / (1 / Variabili_Pubbliche.alfai + 1 / Variabili_Pubbliche.alfae + 0.000043)
        ucond = ric * Variabili_Pubbliche.SSCOND
        ' The transferable heat uses the log-mean temperature difference between the condensing
        ' temperature TCC and the water inlet and outlet.
        Wh2obp = ucond * (TUSAC - FunzioniPerAlgoritmi.TAC) / Math.Log((FunzioniPerAlgoritmi.TCC - FunzioniPerAlgoritmi.TAC) / (FunzioniPerAlgoritmi.TCC - TUSAC))
        ' Stepping down while capacity falls short, then back up with a tenfold smaller step,
        ' narrows TUSAC toward balance.
        If Wh2obp > (pcond / Variabili_Pubbliche.NCond) Then
            TUSAC = TUSAC + delta
            delta = delta / 10

            If delta = 0.00001 Then GoTo 20

            GoTo 10
        Else
            TUSAC = TUSAC - delta
            ' Leaving here skips the lines below, so DPAC is not set and WH2O stays per unit,
            ' divided by 1000.
            If TUSAC <= FunzioniPerAlgoritmi.TAC Then Exit Sub

            GoTo 10
        End If
20:     tuscita = Wh2obp
        tuscita = FunzioniPerAlgoritmi.TAC + tuscita / (WH2O * 1000)
        TUSAC = tuscita
        DPAC = Variabili_Pubbliche.deltapicond * (WH2O) ^ Variabili_Pubbliche.espdp
        ' Restores the total flow across all NCond units.
        WH2O = WH2O * 1000 * Variabili_Pubbliche.NCond
    End Sub

End Module
