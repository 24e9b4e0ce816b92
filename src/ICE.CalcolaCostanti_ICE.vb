' Fills module fields with coil dimensions, exchange areas and fixed coefficients, computed from
' input fields that must be set beforehand.
Partial Module ICE
    Public Sub CalcolaCostanti_ICE()
        ' Half the ranks times 25 mm, in metres: 4 ranks give 0.05 m.
        Altezza_pacco_m = (N_ranghi * 25) / 2 / 1000
        Profondità_pacco_m = (25 * N_tubi_per_rango) / 1000
        Diagonale_più_25mm_per_parte_m = Math.Sqrt(Altezza_pacco_m ^ 2 + (Profondità_pacco_m + 0.05) ^ 2)
        N_tubi_refrig_n = N_ranghi * N_tubi_per_rango
        Lunghezza_totale_tubi_m = N_tubi_refrig_n * Lunghezza_pacco_m
        Sup_di_scambio_m2 = 3.1415 * Diametro_tubi_m * N_tubi_refrig_n * Lunghezza_pacco_m
        Sup_frontale_m2 = Lunghezza_pacco_m * Altezza_pacco_m
        ChH2O = 0.53865
        ChR407C = 0.513
        a_DP = 0.0000000015
        C_Dp_Refrigerante = 1.3
        REFR = 0.026166666666666664
        ' Must precede the next line, which reads this total.
        Lunghezza_totale_tubi_freon_m = Lunghezza_tubi_freon_m * Numero_tubi_freon
        Superficie_di_scambio_media_H2O_Freon_m2 = 3.14 * (Diametro_interno_tubi_freon_m + Diametro_esterno_tubi_freon_m) / 2 * Lunghezza_totale_tubi_freon_m
    End Sub
End Module
