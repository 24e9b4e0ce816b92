''' <summary>
''' Forced-convection helpers: the Reynolds, Prandtl and Nusselt groups, plus equivalent diameters
''' for N inner tubes inside one outer tube.
''' </summary>
Module FunzLanrotec_ConvezioneForzata

    Public Function Nusselt(ByVal Alfa, ByVal Deq, ByVal Lambda) As Double

        Nusselt = Alfa * Deq / Lambda

    End Function

    Public Function Reynolds(ByVal v, ByVal Deq, ByVal Rò, ByVal Mu) As Double

        Reynolds = v * Deq * Rò / Mu

    End Function

    Public Function Prandtl(ByVal Cp, ByVal Mu, ByVal Lambda) As Double

        Prandtl = Cp * Mu / Lambda

    End Function

    Public Function DeqIdraulicoTubiCoassiali(ByVal DTuboEst, ByVal DTubiInt, ByVal Ntubi) As Double

        ' Four times flow area over wetted perimeter, with pi cancelled; D = 0.05, d = 0.02, N = 1
        ' gives 0.0021 / 0.07 = 0.03.
        DeqIdraulicoTubiCoassiali = (DTuboEst ^ 2 - Ntubi * DTubiInt ^ 2) / (DTuboEst + Ntubi * DTubiInt)

    End Function

    Public Function DeqTermodinamicoTubiCoassiali(ByVal DTuboEst, ByVal DTubiInt, ByVal Ntubi) As Double

        ' Same area, but only the inner tubes' perimeter counts; the example above gives 0.105.
        DeqTermodinamicoTubiCoassiali = (DTuboEst ^ 2 - Ntubi * DTubiInt ^ 2) / (Ntubi * DTubiInt)

    End Function

End Module
